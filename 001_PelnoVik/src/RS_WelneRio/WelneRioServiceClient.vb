Option Strict On
Option Explicit On


Namespace RS_WelneRio
''' <summary>
''' Client proxy for the bond service. Every public member makes one remote call over the channel
''' held by ClientBase, so each call can throw communication, timeout or fault exceptions. Once the
''' channel has faulted, this instance can no longer make calls and must be replaced by a new one.
''' The class carries GeneratedCodeAttribute, so regenerating the service reference overwrites any
''' edits made here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class WelneRioServiceClient
    Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_WelneRio.IWelneRioService)
    Implements PelnoVik.RS_WelneRio.IWelneRioService
    
    ''' <summary>
    ''' Reads the client endpoint for IWelneRioService from configuration. ClientBase throws if
    ''' that endpoint cannot be resolved, for example when none is configured or when more than one
    ''' matches the contract.
    ''' </summary>
    Public Sub New()
        ' Only the configuration lookup happens here. The channel itself is created the first time
        ' an operation reads MyBase.Channel, so network and address problems show up on that first
        ' call rather than at construction.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, so this constructor still works when
    ''' several endpoints exist for the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' The name is matched against the name of a client endpoint element, not against the
        ' contract. The contract of that element must still be IWelneRioService for the base class
        ' to accept it.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The address given here replaces the one in the named configuration element. The binding and
    ''' behaviors still come from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The base class turns the string into an endpoint address, so it must be a well-formed
        ' absolute URI. A malformed string fails here, before any operation is called.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Taking an EndpointAddress instead of a String lets the caller attach an identity or headers
    ''' to the address. The binding still comes from the named configuration element.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the channel entirely in code, with no configuration read. The caller must supply a
    ''' binding that matches the service.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Timeouts, message size limits and security come only from this binding object, so a
        ' binding left at its defaults applies those defaults. A DataTable result larger than the
        ' binding's maximum received message size fails when it is received.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Operations like this one take plain arguments rather than a request object, so the client
    ''' forwards them straight to the channel with no wrapping.
    ''' </summary>
    Public Function GetBondPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dY As Double, ByVal v_bLCDNCDHol As Boolean, ByVal v_dtPurchDate As Date) As Double Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBondPrice
        ' The eight arguments reach the channel in declaration order, with no request object in
        ' between. v_dCouponR and v_dY are adjacent Doubles: GetBondPrice(dVal, dMat, 2, 1, 0.05,
        ' 0.04, False, dPurch) sends 0.05 as v_dCouponR and 0.04 as v_dY, and swapping the two
        ' still compiles. The Double result is returned exactly as received.
        Return MyBase.Channel.GetBondPrice(v_dtValuedate, v_dtMaturityDate, v_iFreq, v_iBasis, v_dCouponR, v_dY, v_bLCDNCDHol, v_dtPurchDate)
    End Function
    
    ''' <summary>
    ''' This overload takes the request message object and is the actual implementation of the
    ''' contract operation. EditorBrowsable Advanced hides it from IntelliSense, so callers normally
    ''' use the plain-argument overload below it. The same pairing repeats for every
    ''' request/response operation in this class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetBNDByFundCode(ByVal request As PelnoVik.RS_WelneRio.GetBNDByFundCodeRequest) As PelnoVik.RS_WelneRio.GetBNDByFundCodeResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBNDByFundCode
        ' The whole response object is handed back unchanged. A caller using this overload
        ' directly sees every member of GetBNDByFundCodeResponse, while the plain wrapper below
        ' keeps only GetBNDByFundCodeResult.
        Return MyBase.Channel.GetBNDByFundCode(request)
    End Function
    
    ''' <summary>
    ''' Packs the argument into a request object and returns whatever table the response carries. No
    ''' null or empty check is made here, so an empty or null result reaches the caller unchanged.
    ''' </summary>
    Public Function GetBNDByFundCode(ByVal v_strFundCode As String) As dsProBndFo.FoBndPositionTrnDataTable
        ' A new request object is built on every call, so no value from an earlier call can carry
        ' over into this one.
        Dim inValue As PelnoVik.RS_WelneRio.GetBNDByFundCodeRequest = New PelnoVik.RS_WelneRio.GetBNDByFundCodeRequest()
        ' The code is copied as given, with no trimming or case change. For example, "F01 " and
        ' "F01" reach the service as two different values.
        inValue.v_strFundCode = v_strFundCode
        ' The cast to the interface is what routes the call to the request-object implementation
        ' above. Calling by name would not get there, because that method has a different name.
        Dim retVal As PelnoVik.RS_WelneRio.GetBNDByFundCodeResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetBNDByFundCode(inValue)
        ' If the channel call throws, this line is never reached and the exception passes straight
        ' to the caller. Nothing in this wrapper catches or translates it.
        Return retVal.GetBNDByFundCodeResult
    End Function
    
    ''' <summary>
    ''' Like GetBondPrice, this forwards its four arguments straight to the channel. v_iBasis is
    ''' passed as an Integer with no range check, so 0 and 99 alike are sent and only the service
    ''' interprets them.
    ''' </summary>
    Public Function GetShortTermBndPrice(ByVal v_dtValuedate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dYTM As Double) As Double Implements PelnoVik.RS_WelneRio.IWelneRioService.GetShortTermBndPrice
        Return MyBase.Channel.GetShortTermBndPrice(v_dtValuedate, v_dtMaturityDate, v_iBasis, v_dYTM)
    End Function
    
    ''' <summary>
    ''' The argument list follows GetBondPrice up to the coupon. It then takes v_dP in the slot
    ''' where GetBondPrice takes v_dY, and it has no purchase-date argument at the end. Its final
    ''' argument is named v_dLCDNCDHol but is typed Boolean, the same type as v_bLCDNCDHol in
    ''' GetBondPrice.
    ''' </summary>
    Public Function GetBondYield(ByVal v_dtValdate As Date, ByVal v_dtMatDate As Date, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByVal v_dCouponR As Double, ByVal v_dP As Double, ByVal v_dLCDNCDHol As Boolean) As Double Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBondYield
        Return MyBase.Channel.GetBondYield(v_dtValdate, v_dtMatDate, v_iFreq, v_iBasis, v_dCouponR, v_dP, v_dLCDNCDHol)
    End Function
    
    ''' <summary>
    ''' The first three arguments match GetShortTermBndPrice. The fourth is v_dPrice here where that
    ''' method takes v_dYTM, and both are Doubles. Calling one method in place of the other
    ''' therefore compiles and sends the value under the other field name.
    ''' </summary>
    Public Function GetShortTermBndYield(ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_iBasis As Integer, ByVal v_dPrice As Double) As Double Implements PelnoVik.RS_WelneRio.IWelneRioService.GetShortTermBndYield
        Return MyBase.Channel.GetShortTermBndYield(v_dtValueDate, v_dtMaturityDate, v_iBasis, v_dPrice)
    End Function
    
    ''' <summary>
    ''' v_dE and v_da are passed by reference straight into the channel call. Whatever the channel
    ''' writes into them is what the caller sees afterwards.
    ''' </summary>
    Public Function GetBndAccrInterest(ByVal v_dtValueDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dCouponR As Double, ByVal v_iFreq As Integer, ByVal v_iBasis As Integer, ByRef v_dE As Double, ByRef v_da As Double, ByVal v_dtMatDate As Date, ByVal v_dtPurchDate As Date, ByVal v_dtIssueDate As Date) As Double Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBndAccrInterest
        ' v_dtValueDate, v_dtLCD and v_dtNCD come first, and v_dtMatDate, v_dtPurchDate and
        ' v_dtIssueDate come last. Within each group of three Dates the compiler cannot catch two
        ' exchanged at a call site. Callers must pass variables, not expressions, for v_dE and
        ' v_da if they want to read the values back.
        Return MyBase.Channel.GetBndAccrInterest(v_dtValueDate, v_dtLCD, v_dtNCD, v_dCouponR, v_iFreq, v_iBasis, v_dE, v_da, v_dtMatDate, v_dtPurchDate, v_dtIssueDate)
    End Function
    
    ''' <summary>
    ''' Being Public, this method can also be called directly with a hand-built
    ''' GetNAVbyValueDateRequest. The caller then gets the whole response back instead of only the
    ''' table.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetNAVbyValueDate(ByVal request As PelnoVik.RS_WelneRio.GetNAVbyValueDateRequest) As PelnoVik.RS_WelneRio.GetNAVbyValueDateResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetNAVbyValueDate
        Return MyBase.Channel.GetNAVbyValueDate(request)
    End Function
    
    ''' <summary>
    ''' The result table comes from DsProGenBo rather than from dsProBndFo, the data set most of the
    ''' transaction queries here return.
    ''' </summary>
    Public Function GetNAVbyValueDate(ByVal v_dtValueDate As Date) As DsProGenBo.LorvoVexNavTwrrHstDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetNAVbyValueDateRequest = New PelnoVik.RS_WelneRio.GetNAVbyValueDateRequest()
        ' The full Date value is sent, time of day included. Nothing here truncates it to
        ' midnight, so a value carrying 14:30 on the day is passed with that time.
        inValue.v_dtValueDate = v_dtValueDate
        Dim retVal As PelnoVik.RS_WelneRio.GetNAVbyValueDateResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetNAVbyValueDate(inValue)
        Return retVal.GetNAVbyValueDateResult
    End Function
    
    ''' <summary>
    ''' Unlike GetBNDByFundCode, this implementation keeps the plain operation name. It and the
    ''' wrapper below coexist as overloads because one takes a BondEVTRequest and the other takes 36
    ''' separate values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BondEVT(ByVal request As PelnoVik.RS_WelneRio.BondEVTRequest) As PelnoVik.RS_WelneRio.BondEVTResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.BondEVT
        Return MyBase.Channel.BondEVT(request)
    End Function
    
    ''' <summary>
    ''' Sends a single trade as 36 separate fields. Their order and types must match the request
    ''' contract exactly. Because arguments bind by position, two adjacent Double or Date arguments
    ''' swapped at a call site still compile and are sent under the wrong field names.
    ''' </summary>
    Public Sub BondEVT(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
        ' Every request member is set from an argument below, so none is left at its default. A
        ' member added to BondEVTRequest needs a matching parameter and assignment here; otherwise
        ' it goes out at its type's default value.
        Dim inValue As PelnoVik.RS_WelneRio.BondEVTRequest = New PelnoVik.RS_WelneRio.BondEVTRequest()
        inValue.v_sMasterID = v_sMasterID
        inValue.v_sSettGroupID = v_sSettGroupID
        inValue.v_sFundcode = v_sFundcode
        inValue.v_sStockCode = v_sStockCode
        ' None of the Date arguments is compared with another here. A value date earlier than the
        ' trade date, for example, is passed on unchanged for the service to judge.
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_sTrnID = v_sTrnID
        ' v_dFaceValue through v_dAccInt are seven Doubles in a row. Their relative order at the
        ' call site alone decides which value lands in which request member.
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
        ' v_dExchgRate through v_dOtherFees form another run of six consecutive Doubles, with the
        ' same exposure to positional mix-ups as the earlier run.
        inValue.v_dExchgRate = v_dExchgRate
        inValue.v_dWSPrice = v_dWSPrice
        ' The parameter and the request member are both named v_WSYield, without the d used by
        ' their neighbours. Assignment is by name, so renaming only one side breaks the build.
        inValue.v_WSYield = v_WSYield
        inValue.v_dWSProfit = v_dWSProfit
        inValue.v_dWSSettledValue = v_dWSSettledValue
        inValue.v_dOtherFees = v_dOtherFees
        inValue.v_sInvtType = v_sInvtType
        ' The response message is discarded, so this Sub only confirms that the call did not
        ' throw.
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).BondEVT(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LoadBondHoldingbyStock(ByVal request As PelnoVik.RS_WelneRio.LoadBondHoldingbyStockRequest) As PelnoVik.RS_WelneRio.LoadBondHoldingbyStockResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.LoadBondHoldingbyStock
        ' The wrapper below takes only LoadBondHoldingbyStockResult, an untyped DataTable, from
        ' this response.
        Return MyBase.Channel.LoadBondHoldingbyStock(request)
    End Function
    
    ''' <summary>
    ''' Unlike the fund-filtered variant below, this overload also sends v_iBackDate.
    ''' </summary>
    Public Function LoadBondHoldingbyStock(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer) As System.Data.DataTable
        ' Both holding queries send v_dtAccDate, v_iRange and v_sAction in the same relative
        ' order. Only the stock and fund codes and the back-date count differ between them.
        Dim inValue As PelnoVik.RS_WelneRio.LoadBondHoldingbyStockRequest = New PelnoVik.RS_WelneRio.LoadBondHoldingbyStockRequest()
        inValue.v_sStockCode = v_sStockCode
        inValue.v_dtAccDate = v_dtAccDate
        inValue.v_iRange = v_iRange
        inValue.v_sAction = v_sAction
        inValue.v_iBackDate = v_iBackDate
        Dim retVal As PelnoVik.RS_WelneRio.LoadBondHoldingbyStockResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).LoadBondHoldingbyStock(inValue)
        ' The result is an untyped DataTable, so columns are found by name or index at run time.
        ' Reading a column name the service did not send fails only when that read happens.
        Return retVal.LoadBondHoldingbyStockResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function LoadBondHoldingbyStocknFund(ByVal request As PelnoVik.RS_WelneRio.LoadBondHoldingbyStocknFundRequest) As PelnoVik.RS_WelneRio.LoadBondHoldingbyStocknFundResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.LoadBondHoldingbyStocknFund
        Return MyBase.Channel.LoadBondHoldingbyStocknFund(request)
    End Function
    
    ''' <summary>
    ''' Stock code comes before fund code, and both are Strings. Exchanging them at a call site
    ''' compiles and sends each value under the other's name.
    ''' </summary>
    Public Function LoadBondHoldingbyStocknFund(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String) As System.Data.DataTable
        Dim inValue As PelnoVik.RS_WelneRio.LoadBondHoldingbyStocknFundRequest = New PelnoVik.RS_WelneRio.LoadBondHoldingbyStocknFundRequest()
        inValue.v_sStockCode = v_sStockCode
        inValue.v_sFundCode = v_sFundCode
        inValue.v_dtAccDate = v_dtAccDate
        inValue.v_iRange = v_iRange
        inValue.v_sAction = v_sAction
        Dim retVal As PelnoVik.RS_WelneRio.LoadBondHoldingbyStocknFundResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).LoadBondHoldingbyStocknFund(inValue)
        Return retVal.LoadBondHoldingbyStocknFundResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetFoBndTranbyTradeDate_Uploadedflag(ByVal request As PelnoVik.RS_WelneRio.GetFoBndTranbyTradeDate_UploadedflagRequest) As PelnoVik.RS_WelneRio.GetFoBndTranbyTradeDate_UploadedflagResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBndTranbyTradeDate_Uploadedflag
        Return MyBase.Channel.GetFoBndTranbyTradeDate_Uploadedflag(request)
    End Function
    
    ''' <summary>
    ''' Returns the same typed table as several other queries here, among them GetBNDByFundCode,
    ''' GetFoBndTranbyUploadedFlag and GetFoBndTranByBreachID, so rows from any of them can be
    ''' handled by the same code.
    ''' </summary>
    Public Function GetFoBndTranbyTradeDate_Uploadedflag(ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBndTranbyTradeDate_UploadedflagRequest = New PelnoVik.RS_WelneRio.GetFoBndTranbyTradeDate_UploadedflagRequest()
        ' Only the trade date is sent. This wrapper adds no flag value or other filter of its own.
        inValue.v_dtTradeDate = v_dtTradeDate
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBndTranbyTradeDate_UploadedflagResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBndTranbyTradeDate_Uploadedflag(inValue)
        Return retVal.GetFoBndTranbyTradeDate_UploadedflagResult
    End Function
    
    ''' <summary>
    ''' The implementation is a Function that returns the whole response, while the wrapper of the
    ''' same name below is a Sub. They differ by parameter list, so both can share the name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateFoBndTrnbyDT(ByVal request As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTRequest) As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateFoBndTrnbyDT
        Return MyBase.Channel.UpdateFoBndTrnbyDT(request)
    End Function
    
    ''' <summary>
    ''' r_sErrMsg carries the outcome back from the service. Read it after the call, because a
    ''' normal return does not by itself mean the update was accepted.
    ''' </summary>
    Public Sub UpdateFoBndTrnbyDT(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String)
        Dim inValue As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTRequest = New PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTRequest()
        ' The table reference is placed in the request as it stands at this moment. The service
        ' works on what is serialized when the call is made, and later edits to the caller's table
        ' are not seen.
        inValue.v_DTBnd = v_DTBnd
        inValue.v_sStock = v_sStock
        inValue.v_sSettCurr = v_sSettCurr
        inValue.v_iFrequency = v_iFrequency
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_dtValueDate = v_dtValueDate
        inValue.v_sCPCode = v_sCPCode
        ' v_dYield, v_dPrice and v_dMaxPrice are three adjacent Doubles. A call passing 4.5, 101.2
        ' and 102.0 sets them in that order, and swapping any two still compiles.
        inValue.v_dYield = v_dYield
        inValue.v_dPrice = v_dPrice
        inValue.v_dMaxPrice = v_dMaxPrice
        ' v_dtLCD and v_dtNCD are adjacent Dates passed as given, with no check that one comes
        ' before the other.
        inValue.v_dtLCD = v_dtLCD
        inValue.v_dtNCD = v_dtNCD
        inValue.v_iTranMethod = v_iTranMethod
        inValue.v_dWSPrice = v_dWSPrice
        inValue.v_iCrossTrade = v_iCrossTrade
        inValue.v_sRemark = v_sRemark
        inValue.v_sDealerName = v_sDealerName
        ' The caller's current message text is also sent in the request, not just received.
        inValue.r_sErrMsg = r_sErrMsg
        ' The response is obtained before r_sErrMsg is touched, so the value written back comes
        ' from a call that completed.
        Dim retVal As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateFoBndTrnbyDT(inValue)
        ' Overwritten with the service's value only when the call returns. If the call throws,
        ' r_sErrMsg keeps whatever the caller passed in.
        r_sErrMsg = retVal.r_sErrMsg
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateFoBndTrnbyDTWS(ByVal request As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTWSRequest) As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTWSResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateFoBndTrnbyDTWS
        Return MyBase.Channel.UpdateFoBndTrnbyDTWS(request)
    End Function
    
    ''' <summary>
    ''' Same flow as UpdateFoBndTrnbyDT, with extra fields added. r_sErrMsg sits in the middle of
    ''' the argument list, so call sites must keep its position.
    ''' </summary>
    Public Sub UpdateFoBndTrnbyDTWS(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByRef r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
        ' Of the twenty-eight arguments, the first fourteen match UpdateFoBndTrnbyDT. ws_dYield
        ' then sits between v_dWSPrice and v_iCrossTrade, and the WS-only values follow r_sErrMsg.
        ' Call sites copied from the shorter method must be rebuilt around these insertions.
        Dim inValue As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTWSRequest = New PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTWSRequest()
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
        ' sGlobalFundCode has no v_ prefix but is sent like the other values. Its name must match
        ' the request member exactly.
        inValue.sGlobalFundCode = sGlobalFundCode
        ' v_dAllocateUnit through v_dOtherfee are seven Doubles in a row. Only their position at
        ' the call site decides which request member each value fills.
        inValue.v_dAllocateUnit = v_dAllocateUnit
        inValue.v_dMarketValue = v_dMarketValue
        inValue.v_dAccruedInt = v_dAccruedInt
        inValue.v_dWSProfit = v_dWSProfit
        inValue.v_dProceed = v_dProceed
        inValue.v_dWSSettValue = v_dWSSettValue
        inValue.v_dOtherfee = v_dOtherfee
        ' Like every operation in this class, the call is synchronous. It blocks the calling
        ' thread until the reply arrives or the binding's send timeout elapses, so calling it from
        ' a UI thread freezes the UI for that time.
        Dim retVal As PelnoVik.RS_WelneRio.UpdateFoBndTrnbyDTWSResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateFoBndTrnbyDTWS(inValue)
        ' As in UpdateFoBndTrnbyDT, the message is replaced only if the call returns normally.
        r_sErrMsg = retVal.r_sErrMsg
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateFoBndTranUploadedFlag(ByVal request As PelnoVik.RS_WelneRio.UpdateFoBndTranUploadedFlagRequest) As PelnoVik.RS_WelneRio.UpdateFoBndTranUploadedFlagResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateFoBndTranUploadedFlag
        Return MyBase.Channel.UpdateFoBndTranUploadedFlag(request)
    End Function
    
    ''' <summary>
    ''' Both strings are forwarded unchanged. Any meaning of v_sWhere or v_sFlag is decided by the
    ''' service.
    ''' </summary>
    Public Sub UpdateFoBndTranUploadedFlag(ByVal v_sWhere As String, ByVal v_sFlag As String)
        ' Neither string is checked for Nothing or empty here. Both go into the request exactly as
        ' passed.
        Dim inValue As PelnoVik.RS_WelneRio.UpdateFoBndTranUploadedFlagRequest = New PelnoVik.RS_WelneRio.UpdateFoBndTranUploadedFlagRequest()
        inValue.v_sWhere = v_sWhere
        inValue.v_sFlag = v_sFlag
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateFoBndTranUploadedFlag(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateBondTranOmgeoFlag(ByVal request As PelnoVik.RS_WelneRio.UpdateBondTranOmgeoFlagRequest) As PelnoVik.RS_WelneRio.UpdateBondTranOmgeoFlagResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateBondTranOmgeoFlag
        Return MyBase.Channel.UpdateBondTranOmgeoFlag(request)
    End Function
    
    ''' <summary>
    ''' BondTranId and omgeoFlag are adjacent Strings, id first and flag second. Exchanging them at
    ''' a call site compiles and sends each value under the other's name.
    ''' </summary>
    Public Sub UpdateBondTranOmgeoFlag(ByVal BondTranId As String, ByVal omgeoFlag As String)
        Dim inValue As PelnoVik.RS_WelneRio.UpdateBondTranOmgeoFlagRequest = New PelnoVik.RS_WelneRio.UpdateBondTranOmgeoFlagRequest()
        inValue.BondTranId = BondTranId
        inValue.omgeoFlag = omgeoFlag
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateBondTranOmgeoFlag(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFoBndTranbyUploadedFlag(ByVal request As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagRequest) As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBndTranbyUploadedFlag
        Return MyBase.Channel.GetFoBndTranbyUploadedFlag(request)
    End Function
    
    ''' <summary>
    ''' GetFoBndTranbyUploadedFlagwithHolding takes the same four Strings in the same order and
    ''' differs only in the table type it returns. Switching a caller between the two also means
    ''' changing the variable that receives the result.
    ''' </summary>
    Public Function GetFoBndTranbyUploadedFlag(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.FoBndPositionTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagRequest = New PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagRequest()
        ' v_sFlag, v_sTrnCode, v_sStock and v_sFund are four Strings in a row. Their order at the
        ' call site is the only thing that maps each one to its request member.
        inValue.v_sFlag = v_sFlag
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_sStock = v_sStock
        inValue.v_sFund = v_sFund
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBndTranbyUploadedFlag(inValue)
        Return retVal.GetFoBndTranbyUploadedFlagResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal request As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagwithHoldingRequest) As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagwithHoldingResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBndTranbyUploadedFlagwithHolding
        Return MyBase.Channel.GetFoBndTranbyUploadedFlagwithHolding(request)
    End Function
    
    Public Function GetFoBndTranbyUploadedFlagwithHolding(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String) As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagwithHoldingRequest = New PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagwithHoldingRequest()
        inValue.v_sFlag = v_sFlag
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_sStock = v_sStock
        inValue.v_sFund = v_sFund
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBndTranbyUploadedFlagwithHoldingResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBndTranbyUploadedFlagwithHolding(inValue)
        Return retVal.GetFoBndTranbyUploadedFlagwithHoldingResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetDataDynamically(ByVal request As PelnoVik.RS_WelneRio.GetDataDynamicallyRequest) As PelnoVik.RS_WelneRio.GetDataDynamicallyResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetDataDynamically
        Return MyBase.Channel.GetDataDynamically(request)
    End Function
    
    ''' <summary>
    ''' All six strings are forwarded unchanged into the request. The shape of the returned table is
    ''' fixed by pBondTransactionsDynamicDataTable, whatever column is requested.
    ''' </summary>
    Public Function GetDataDynamically(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String) As dsProBndFo.pBondTransactionsDynamicDataTable
        ' The six values go in as column, table, field, sign, value and extra condition. All are
        ' Strings, so a call that swaps, say, v_sField and v_sValue compiles, and the service
        ' receives each value under the other's name.
        Dim inValue As PelnoVik.RS_WelneRio.GetDataDynamicallyRequest = New PelnoVik.RS_WelneRio.GetDataDynamicallyRequest()
        inValue.v_sColumn = v_sColumn
        inValue.v_sTable = v_sTable
        inValue.v_sField = v_sField
        inValue.v_sSign = v_sSign
        inValue.v_sValue = v_sValue
        inValue.v_sExtraCondition = v_sExtraCondition
        Dim retVal As PelnoVik.RS_WelneRio.GetDataDynamicallyResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetDataDynamically(inValue)
        Return retVal.GetDataDynamicallyResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InitializeBondPurchaseDT(ByVal request As PelnoVik.RS_WelneRio.InitializeBondPurchaseDTRequest) As PelnoVik.RS_WelneRio.InitializeBondPurchaseDTResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.InitializeBondPurchaseDT
        Return MyBase.Channel.InitializeBondPurchaseDT(request)
    End Function
    
    ''' <summary>
    ''' Fund code comes before stock code here, the reverse of LoadBondHoldingbyStocknFund, and both
    ''' are Strings. Code moving between the two calls must reorder these arguments.
    ''' </summary>
    Public Function InitializeBondPurchaseDT(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date) As System.Data.DataTable
        Dim inValue As PelnoVik.RS_WelneRio.InitializeBondPurchaseDTRequest = New PelnoVik.RS_WelneRio.InitializeBondPurchaseDTRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sStockCode = v_sStockCode
        inValue.v_iRange = v_iRange
        inValue.v_dtTradeDate = v_dtTradeDate
        Dim retVal As PelnoVik.RS_WelneRio.InitializeBondPurchaseDTResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).InitializeBondPurchaseDT(inValue)
        ' Like LoadBondHoldingbyStock, this returns an untyped DataTable, so its columns are not
        ' checked at compile time.
        Return retVal.InitializeBondPurchaseDTResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AssignVetoandLimitTable(ByVal request As PelnoVik.RS_WelneRio.AssignVetoandLimitTableRequest) As PelnoVik.RS_WelneRio.AssignVetoandLimitTableResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.AssignVetoandLimitTable
        Return MyBase.Channel.AssignVetoandLimitTable(request)
    End Function
    
    ''' <summary>
    ''' r_DT goes out in the request and is then replaced by the table from the response. The
    ''' caller's variable ends up pointing to a different object after deserialization, so other
    ''' references to the old table, and any bindings on it, do not see the result.
    ''' </summary>
    Public Sub AssignVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal ExchgRateFlag As Boolean)
        ' r_DT is the only ByRef argument. Every other value is copied into the request, and
        ' nothing is read back into it.
        Dim inValue As PelnoVik.RS_WelneRio.AssignVetoandLimitTableRequest = New PelnoVik.RS_WelneRio.AssignVetoandLimitTableRequest()
        ' Whatever r_DT refers to when the call starts, Nothing included, is what goes into the
        ' request. No check is made here.
        inValue.r_DT = r_DT
        inValue.v_sStockCode = v_sStockCode
        inValue.v_sTrn = v_sTrn
        inValue.v_iRange = v_iRange
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_sAction = v_sAction
        ' v_bCrossTrade and ExchgRateFlag are adjacent Booleans, so exchanging them at a call site
        ' compiles.
        inValue.v_bCrossTrade = v_bCrossTrade
        inValue.ExchgRateFlag = ExchgRateFlag
        Dim retVal As PelnoVik.RS_WelneRio.AssignVetoandLimitTableResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).AssignVetoandLimitTable(inValue)
        ' If the call throws, r_DT is left pointing at the table the caller passed in.
        r_DT = retVal.r_DT
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BndDTwithLimit(ByVal request As PelnoVik.RS_WelneRio.BndDTwithLimitRequest) As PelnoVik.RS_WelneRio.BndDTwithLimitResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.BndDTwithLimit
        Return MyBase.Channel.BndDTwithLimit(request)
    End Function
    
    ''' <summary>
    ''' Despite the v_ prefix, v_DT is ByRef and is replaced by the response table. ov_bLimit and
    ''' ov_bCrossTrade are ByVal, so nothing the service sets in them comes back to the caller.
    ''' </summary>
    Public Sub BndDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
        ' The argument list resembles AssignVetoandLimitTable's, but the cross-trade flag is
        ' seventh there and eighth here, after ov_bLimit. A call copied from one method to the
        ' other keeps compiling while sending the Booleans to different members.
        Dim inValue As PelnoVik.RS_WelneRio.BndDTwithLimitRequest = New PelnoVik.RS_WelneRio.BndDTwithLimitRequest()
        inValue.v_DT = v_DT
        inValue.v_sStockCode = v_sStockCode
        inValue.v_sTrnMode = v_sTrnMode
        inValue.v_iRange = v_iRange
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_sAction = v_sAction
        inValue.ov_bLimit = ov_bLimit
        inValue.ov_bCrossTrade = ov_bCrossTrade
        Dim retVal As PelnoVik.RS_WelneRio.BndDTwithLimitResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).BndDTwithLimit(inValue)
        ' The table is swapped for the deserialized response, with the same effects on other
        ' references as in AssignVetoandLimitTable.
        v_DT = retVal.v_DT
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetFoBndTranByBreachID(ByVal request As PelnoVik.RS_WelneRio.GetFoBndTranByBreachIDRequest) As PelnoVik.RS_WelneRio.GetFoBndTranByBreachIDResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBndTranByBreachID
        Return MyBase.Channel.GetFoBndTranByBreachID(request)
    End Function
    
    ''' <summary>
    ''' The breach id is the only input and is sent unchanged. The result is the same typed table
    ''' GetBNDByFundCode returns.
    ''' </summary>
    Public Function GetFoBndTranByBreachID(ByVal v_strBreachID As String) As dsProBndFo.FoBndPositionTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBndTranByBreachIDRequest = New PelnoVik.RS_WelneRio.GetFoBndTranByBreachIDRequest()
        inValue.v_strBreachID = v_strBreachID
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBndTranByBreachIDResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBndTranByBreachID(inValue)
        Return retVal.GetFoBndTranByBreachIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UploadBoBndbyTranID(ByVal request As PelnoVik.RS_WelneRio.UploadBoBndbyTranIDRequest) As PelnoVik.RS_WelneRio.UploadBoBndbyTranIDResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UploadBoBndbyTranID
        Return MyBase.Channel.UploadBoBndbyTranID(request)
    End Function
    
    ''' <summary>
    ''' Fire-and-forget from the caller's side: the response is dropped, and only an exception
    ''' signals failure.
    ''' </summary>
    Public Sub UploadBoBndbyTranID(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
        ' v_sFoTrnID and v_sUploadFlag are both Strings, so exchanging them at a call site
        ' compiles.
        Dim inValue As PelnoVik.RS_WelneRio.UploadBoBndbyTranIDRequest = New PelnoVik.RS_WelneRio.UploadBoBndbyTranIDRequest()
        inValue.v_sFoTrnID = v_sFoTrnID
        inValue.v_sUploadFlag = v_sUploadFlag
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UploadBoBndbyTranID(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetBndConfirmationPrintData(ByVal request As PelnoVik.RS_WelneRio.GetBndConfirmationPrintDataRequest) As PelnoVik.RS_WelneRio.GetBndConfirmationPrintDataResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBndConfirmationPrintData
        Return MyBase.Channel.GetBndConfirmationPrintData(request)
    End Function
    
    ''' <summary>
    ''' This operation takes no input, so the request object is sent empty.
    ''' </summary>
    Public Function GetBndConfirmationPrintData() As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetBndConfirmationPrintDataRequest = New PelnoVik.RS_WelneRio.GetBndConfirmationPrintDataRequest()
        Dim retVal As PelnoVik.RS_WelneRio.GetBndConfirmationPrintDataResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetBndConfirmationPrintData(inValue)
        ' Each call is a new round trip and yields a new table object. Two calls neither share nor
        ' refresh one table.
        Return retVal.GetBndConfirmationPrintDataResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddFoBndTransaction(ByVal request As PelnoVik.RS_WelneRio.AddFoBndTransactionRequest) As PelnoVik.RS_WelneRio.AddFoBndTransactionResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.AddFoBndTransaction
        Return MyBase.Channel.AddFoBndTransaction(request)
    End Function
    
    ''' <summary>
    ''' Returns the table built by the service from v_DTdataGrid. That is a separate object, so
    ''' edits to the returned table do not reach the grid's own table.
    ''' </summary>
    Public Function AddFoBndTransaction(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String) As dsProBndFo.FoBndPositionTrnDataTable
        ' The grid table and the 26 values after it are copied into the request one to one. The
        ' table goes out by reference, so the service receives its content as it is at the moment
        ' of the call.
        Dim inValue As PelnoVik.RS_WelneRio.AddFoBndTransactionRequest = New PelnoVik.RS_WelneRio.AddFoBndTransactionRequest()
        inValue.v_DTdataGrid = v_DTdataGrid
        inValue.v_sStockCode = v_sStockCode
        inValue.v_iTranMethod = v_iTranMethod
        inValue.v_sTran = v_sTran
        inValue.v_iFrequency = v_iFrequency
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_dtValueDate = v_dtValueDate
        inValue.v_sSettCurr = v_sSettCurr
        ' v_dCoupon and v_dYield are adjacent Doubles. Passing 5.25 then 4.8 puts 5.25 in
        ' v_dCoupon and 4.8 in v_dYield, and the reverse order compiles just as well. v_dPrice and
        ' v_dMaxPrice below form another such pair.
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
        ' v_sApprovalID and v_sBreachID are adjacent Strings and can be swapped at a call site
        ' without a compile error.
        inValue.v_dWSPrice = v_dWSPrice
        inValue.v_iCross = v_iCross
        inValue.v_sPriceType = v_sPriceType
        inValue.v_sRemark = v_sRemark
        inValue.v_sDealerName = v_sDealerName
        ' ov_bOrder and ov_sRepID are ByVal and are only written into the request. This wrapper
        ' reads nothing back into them.
        inValue.ov_bOrder = ov_bOrder
        inValue.ov_sRepID = ov_sRepID
        Dim retVal As PelnoVik.RS_WelneRio.AddFoBndTransactionResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).AddFoBndTransaction(inValue)
        ' Only AddFoBndTransactionResult is taken from the response.
        Return retVal.AddFoBndTransactionResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function AddFoBndTransactionWS(ByVal request As PelnoVik.RS_WelneRio.AddFoBndTransactionWSRequest) As PelnoVik.RS_WelneRio.AddFoBndTransactionWSResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.AddFoBndTransactionWS
        Return MyBase.Channel.AddFoBndTransactionWS(request)
    End Function
    
    ''' <summary>
    ''' Same as AddFoBndTransaction, plus the fields after v_sDealerName and ov_bSkip. Many of these
    ''' arguments are adjacent Doubles, so their positional order at call sites is what keeps each
    ''' value under the right field name.
    ''' </summary>
    Public Function AddFoBndTransactionWS(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean) As dsProBndFo.FoBndPositionTrnDataTable
        ' The first 25 arguments match AddFoBndTransaction position for position. The nine values
        ' from ws_dYield to v_dOtherfee follow v_sDealerName, and ov_bOrder, ov_sRepID and the
        ' extra ov_bSkip close the list, 37 in all. No parameter is Optional, so every call
        ' supplies each one.
        Dim inValue As PelnoVik.RS_WelneRio.AddFoBndTransactionWSRequest = New PelnoVik.RS_WelneRio.AddFoBndTransactionWSRequest()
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
        ' ov_bSkip is the only argument here with no counterpart in AddFoBndTransaction. Like the
        ' other ov_ values, it is only sent and never read back.
        inValue.ov_bSkip = ov_bSkip
        Dim retVal As PelnoVik.RS_WelneRio.AddFoBndTransactionWSResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).AddFoBndTransactionWS(inValue)
        Return retVal.AddFoBndTransactionWSResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetHoldingForBndImpairment(ByVal request As PelnoVik.RS_WelneRio.GetHoldingForBndImpairmentRequest) As PelnoVik.RS_WelneRio.GetHoldingForBndImpairmentResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetHoldingForBndImpairment
        Return MyBase.Channel.GetHoldingForBndImpairment(request)
    End Function
    
    ''' <summary>
    ''' The order here is impairment date, fund, stock. GetHoldingbyHistDateStockFund returns the
    ''' same DsProGenBo table type but takes stock before fund. A call copied between the two must
    ''' swap those Strings, or each code is sent under the other's name.
    ''' </summary>
    Public Function GetHoldingForBndImpairment(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetHoldingForBndImpairmentRequest = New PelnoVik.RS_WelneRio.GetHoldingForBndImpairmentRequest()
        inValue.v_dtImpairDate = v_dtImpairDate
        inValue.v_sFund = v_sFund
        inValue.v_sStock = v_sStock
        Dim retVal As PelnoVik.RS_WelneRio.GetHoldingForBndImpairmentResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetHoldingForBndImpairment(inValue)
        Return retVal.GetHoldingForBndImpairmentResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTrnbyFundStockTradeDTProdType(ByVal request As PelnoVik.RS_WelneRio.GetTrnbyFundStockTradeDTProdTypeRequest) As PelnoVik.RS_WelneRio.GetTrnbyFundStockTradeDTProdTypeResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetTrnbyFundStockTradeDTProdType
        Return MyBase.Channel.GetTrnbyFundStockTradeDTProdType(request)
    End Function
    
    ''' <summary>
    ''' Four Strings in a row (fund, stock, product type, transaction code) come before the trade
    ''' date. The compiler cannot catch two of those Strings exchanged.
    ''' </summary>
    Public Function GetTrnbyFundStockTradeDTProdType(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date) As DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetTrnbyFundStockTradeDTProdTypeRequest = New PelnoVik.RS_WelneRio.GetTrnbyFundStockTradeDTProdTypeRequest()
        inValue.v_sFund = v_sFund
        inValue.v_sStock = v_sStock
        inValue.v_sProdType = v_sProdType
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_dtTradedate = v_dtTradedate
        Dim retVal As PelnoVik.RS_WelneRio.GetTrnbyFundStockTradeDTProdTypeResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetTrnbyFundStockTradeDTProdType(inValue)
        Return retVal.GetTrnbyFundStockTradeDTProdTypeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTrnbyMstBuyIDAccDate(ByVal request As PelnoVik.RS_WelneRio.GetTrnbyMstBuyIDAccDateRequest) As PelnoVik.RS_WelneRio.GetTrnbyMstBuyIDAccDateResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetTrnbyMstBuyIDAccDate
        Return MyBase.Channel.GetTrnbyMstBuyIDAccDate(request)
    End Function
    
    ''' <summary>
    ''' Returns the same DsProGenBo position-transaction table type as GetBNDCounponTrn, here
    ''' selected by v_sMstBuyID and v_dtAccDate.
    ''' </summary>
    Public Function GetTrnbyMstBuyIDAccDate(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetTrnbyMstBuyIDAccDateRequest = New PelnoVik.RS_WelneRio.GetTrnbyMstBuyIDAccDateRequest()
        inValue.v_sMstBuyID = v_sMstBuyID
        inValue.v_dtAccDate = v_dtAccDate
        Dim retVal As PelnoVik.RS_WelneRio.GetTrnbyMstBuyIDAccDateResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetTrnbyMstBuyIDAccDate(inValue)
        Return retVal.GetTrnbyMstBuyIDAccDateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSettlement4Reversal(ByVal request As PelnoVik.RS_WelneRio.GetSettlement4ReversalRequest) As PelnoVik.RS_WelneRio.GetSettlement4ReversalResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetSettlement4Reversal
        Return MyBase.Channel.GetSettlement4Reversal(request)
    End Function
    
    ''' <summary>
    ''' The Date comes first and the fund code second. GetSettbySettID returns the same
    ''' LorvoVexSettlementTrnDataTable type from a single id.
    ''' </summary>
    Public Function GetSettlement4Reversal(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetSettlement4ReversalRequest = New PelnoVik.RS_WelneRio.GetSettlement4ReversalRequest()
        inValue.v_dtAccDate = v_dtAccDate
        inValue.v_sFundCode = v_sFundCode
        Dim retVal As PelnoVik.RS_WelneRio.GetSettlement4ReversalResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetSettlement4Reversal(inValue)
        Return retVal.GetSettlement4ReversalResult
    End Function
    
    ''' <summary>
    ''' Renamed so that it does not clash with the plain-argument wrapper GetSettbySettID below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetSettbySettID(ByVal request As PelnoVik.RS_WelneRio.GetSettbySettIDRequest) As PelnoVik.RS_WelneRio.GetSettbySettIDResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetSettbySettID
        Return MyBase.Channel.GetSettbySettID(request)
    End Function
    
    ''' <summary>
    ''' The only input is the settle id, copied unchanged.
    ''' </summary>
    Public Function GetSettbySettID(ByVal v_sSettleID As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetSettbySettIDRequest = New PelnoVik.RS_WelneRio.GetSettbySettIDRequest()
        inValue.v_sSettleID = v_sSettleID
        Dim retVal As PelnoVik.RS_WelneRio.GetSettbySettIDResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetSettbySettID(inValue)
        Return retVal.GetSettbySettIDResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetBNDCounponTrn(ByVal request As PelnoVik.RS_WelneRio.GetBNDCounponTrnRequest) As PelnoVik.RS_WelneRio.GetBNDCounponTrnResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBNDCounponTrn
        Return MyBase.Channel.GetBNDCounponTrn(request)
    End Function
    
    ''' <summary>
    ''' The stock code and v_dtLCD are the only inputs. The Date is sent with its time part, as
    ''' everywhere else in this class.
    ''' </summary>
    Public Function GetBNDCounponTrn(ByVal v_sStock As String, ByVal v_dtLCD As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetBNDCounponTrnRequest = New PelnoVik.RS_WelneRio.GetBNDCounponTrnRequest()
        inValue.v_sStock = v_sStock
        inValue.v_dtLCD = v_dtLCD
        Dim retVal As PelnoVik.RS_WelneRio.GetBNDCounponTrnResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetBNDCounponTrn(inValue)
        Return retVal.GetBNDCounponTrnResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetHoldingbyHistDateStockFund(ByVal request As PelnoVik.RS_WelneRio.GetHoldingbyHistDateStockFundRequest) As PelnoVik.RS_WelneRio.GetHoldingbyHistDateStockFundResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetHoldingbyHistDateStockFund
        Return MyBase.Channel.GetHoldingbyHistDateStockFund(request)
    End Function
    
    ''' <summary>
    ''' Here stock comes before fund, the reverse of GetHoldingForBndImpairment, although both
    ''' return the same table type.
    ''' </summary>
    Public Function GetHoldingbyHistDateStockFund(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetHoldingbyHistDateStockFundRequest = New PelnoVik.RS_WelneRio.GetHoldingbyHistDateStockFundRequest()
        inValue.v_dtHistDate = v_dtHistDate
        inValue.v_sStock = v_sStock
        inValue.v_sFund = v_sFund
        Dim retVal As PelnoVik.RS_WelneRio.GetHoldingbyHistDateStockFundResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetHoldingbyHistDateStockFund(inValue)
        Return retVal.GetHoldingbyHistDateStockFundResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetTop1HoldingbyStock(ByVal request As PelnoVik.RS_WelneRio.GetTop1HoldingbyStockRequest) As PelnoVik.RS_WelneRio.GetTop1HoldingbyStockResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetTop1HoldingbyStock
        Return MyBase.Channel.GetTop1HoldingbyStock(request)
    End Function
    
    ''' <summary>
    ''' The result type comes from dsProBndFo. GetHoldingbyHistDateStockFund returns a table of the
    ''' same name from DsProGenBo, and the two types are not interchangeable.
    ''' </summary>
    Public Function GetTop1HoldingbyStock(ByVal v_sStock As String) As dsProBndFo.LorvoVexPositionMstHstDataTable
        ' Only the stock code is sent. Nothing here limits or checks how many rows the returned
        ' table holds.
        Dim inValue As PelnoVik.RS_WelneRio.GetTop1HoldingbyStockRequest = New PelnoVik.RS_WelneRio.GetTop1HoldingbyStockRequest()
        inValue.v_sStock = v_sStock
        Dim retVal As PelnoVik.RS_WelneRio.GetTop1HoldingbyStockResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetTop1HoldingbyStock(inValue)
        Return retVal.GetTop1HoldingbyStockResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReverseRepoBndbyFundCode(ByVal request As PelnoVik.RS_WelneRio.GetReverseRepoBndbyFundCodeRequest) As PelnoVik.RS_WelneRio.GetReverseRepoBndbyFundCodeResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetReverseRepoBndbyFundCode
        Return MyBase.Channel.GetReverseRepoBndbyFundCode(request)
    End Function
    
    ''' <summary>
    ''' v_PlacementDate and v_MaturityDate are adjacent Dates with no order check here. v_case is
    ''' forwarded as any Integer, and its accepted values are decided by the service.
    ''' </summary>
    Public Function GetReverseRepoBndbyFundCode(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer) As DsProBndBo.ReverseRepoBondDataDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetReverseRepoBndbyFundCodeRequest = New PelnoVik.RS_WelneRio.GetReverseRepoBndbyFundCodeRequest()
        inValue.v_qFundCode = v_qFundCode
        inValue.v_PlacementDate = v_PlacementDate
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_case = v_case
        Dim retVal As PelnoVik.RS_WelneRio.GetReverseRepoBndbyFundCodeResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetReverseRepoBndbyFundCode(inValue)
        Return retVal.GetReverseRepoBndbyFundCodeResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReverseRepoRDdata(ByVal request As PelnoVik.RS_WelneRio.GetReverseRepoRDdataRequest) As PelnoVik.RS_WelneRio.GetReverseRepoRDdataResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetReverseRepoRDdata
        Return MyBase.Channel.GetReverseRepoRDdata(request)
    End Function
    
    ''' <summary>
    ''' GetReverseRepoREdata below takes the identical three arguments and differs only in the
    ''' operation called and the table type returned.
    ''' </summary>
    Public Function GetReverseRepoRDdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoRDListingDataDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetReverseRepoRDdataRequest = New PelnoVik.RS_WelneRio.GetReverseRepoRDdataRequest()
        inValue.v_PlacementDate = v_PlacementDate
        inValue.v_qFundCode = v_qFundCode
        inValue.v_qTrnCode = v_qTrnCode
        Dim retVal As PelnoVik.RS_WelneRio.GetReverseRepoRDdataResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetReverseRepoRDdata(inValue)
        Return retVal.GetReverseRepoRDdataResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetReverseRepoREdata(ByVal request As PelnoVik.RS_WelneRio.GetReverseRepoREdataRequest) As PelnoVik.RS_WelneRio.GetReverseRepoREdataResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetReverseRepoREdata
        Return MyBase.Channel.GetReverseRepoREdata(request)
    End Function
    
    Public Function GetReverseRepoREdata(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String) As DsProBndBo.ReverseRepoREListingDataDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetReverseRepoREdataRequest = New PelnoVik.RS_WelneRio.GetReverseRepoREdataRequest()
        inValue.v_PlacementDate = v_PlacementDate
        inValue.v_qFundCode = v_qFundCode
        inValue.v_qTrnCode = v_qTrnCode
        Dim retVal As PelnoVik.RS_WelneRio.GetReverseRepoREdataResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetReverseRepoREdata(inValue)
        Return retVal.GetReverseRepoREdataResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetBondMstFundView(ByVal request As PelnoVik.RS_WelneRio.GetBondMstFundViewRequest) As PelnoVik.RS_WelneRio.GetBondMstFundViewResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBondMstFundView
        Return MyBase.Channel.GetBondMstFundView(request)
    End Function
    
    ''' <summary>
    ''' GetBondMstStockView has the same shape with a stock code first. Both pass v_HistoryDate and
    ''' v_qProductType unchanged.
    ''' </summary>
    Public Function GetBondMstFundView(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstFundViewDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetBondMstFundViewRequest = New PelnoVik.RS_WelneRio.GetBondMstFundViewRequest()
        inValue.v_qFundCode = v_qFundCode
        inValue.v_HistoryDate = v_HistoryDate
        inValue.v_qProductType = v_qProductType
        Dim retVal As PelnoVik.RS_WelneRio.GetBondMstFundViewResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetBondMstFundView(inValue)
        Return retVal.GetBondMstFundViewResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetBondMstStockView(ByVal request As PelnoVik.RS_WelneRio.GetBondMstStockViewRequest) As PelnoVik.RS_WelneRio.GetBondMstStockViewResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetBondMstStockView
        Return MyBase.Channel.GetBondMstStockView(request)
    End Function
    
    Public Function GetBondMstStockView(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String) As DsProBndBo.sp_GetBndMstStockViewDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetBondMstStockViewRequest = New PelnoVik.RS_WelneRio.GetBondMstStockViewRequest()
        inValue.v_qStockCode = v_qStockCode
        inValue.v_HistoryDate = v_HistoryDate
        inValue.v_qProductType = v_qProductType
        Dim retVal As PelnoVik.RS_WelneRio.GetBondMstStockViewResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetBondMstStockView(inValue)
        Return retVal.GetBondMstStockViewResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetFoBondFundView(ByVal request As PelnoVik.RS_WelneRio.GetFoBondFundViewRequest) As PelnoVik.RS_WelneRio.GetFoBondFundViewResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBondFundView
        Return MyBase.Channel.GetFoBondFundView(request)
    End Function
    
    ''' <summary>
    ''' Only the fund code is sent. GetFoBondStockView is the stock-code counterpart and returns a
    ''' different typed table.
    ''' </summary>
    Public Function GetFoBondFundView(ByVal v_qFundCode As String) As dsProBndFo.FoBndFundViewDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBondFundViewRequest = New PelnoVik.RS_WelneRio.GetFoBondFundViewRequest()
        inValue.v_qFundCode = v_qFundCode
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBondFundViewResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBondFundView(inValue)
        Return retVal.GetFoBondFundViewResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetFoBondStockView(ByVal request As PelnoVik.RS_WelneRio.GetFoBondStockViewRequest) As PelnoVik.RS_WelneRio.GetFoBondStockViewResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBondStockView
        Return MyBase.Channel.GetFoBondStockView(request)
    End Function
    
    Public Function GetFoBondStockView(ByVal v_qStockCode As String) As dsProBndFo.FoBndStockViewDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBondStockViewRequest = New PelnoVik.RS_WelneRio.GetFoBondStockViewRequest()
        inValue.v_qStockCode = v_qStockCode
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBondStockViewResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBondStockView(inValue)
        Return retVal.GetFoBondStockViewResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_UpdateFoBndTransaction(ByVal request As PelnoVik.RS_WelneRio.UpdateFoBndTransactionRequest) As PelnoVik.RS_WelneRio.UpdateFoBndTransactionResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateFoBndTransaction
        Return MyBase.Channel.UpdateFoBndTransaction(request)
    End Function
    
    ''' <summary>
    ''' The whole typed table is serialized into the request. Any changes made to it on the service
    ''' side do not come back to this copy.
    ''' </summary>
    Public Sub UpdateFoBndTransaction(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)
        ' Passing Nothing puts Nothing into the request. No check is made here.
        Dim inValue As PelnoVik.RS_WelneRio.UpdateFoBndTransactionRequest = New PelnoVik.RS_WelneRio.UpdateFoBndTransactionRequest()
        inValue.DTFoBNDTRn = DTFoBNDTRn
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateFoBndTransaction(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_UpdateInstructionDT(ByVal request As PelnoVik.RS_WelneRio.UpdateInstructionDTRequest) As PelnoVik.RS_WelneRio.UpdateInstructionDTResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateInstructionDT
        Return MyBase.Channel.UpdateInstructionDT(request)
    End Function
    
    ''' <summary>
    ''' Sends a typed DsProGenFo table and drops the response, so the caller's table is neither
    ''' replaced nor refreshed.
    ''' </summary>
    Public Sub UpdateInstructionDT(ByVal DTInst As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
        Dim inValue As PelnoVik.RS_WelneRio.UpdateInstructionDTRequest = New PelnoVik.RS_WelneRio.UpdateInstructionDTRequest()
        inValue.DTInst = DTInst
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateInstructionDT(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_UpdateBreachAppDT(ByVal request As PelnoVik.RS_WelneRio.UpdateBreachAppDTRequest) As PelnoVik.RS_WelneRio.UpdateBreachAppDTResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateBreachAppDT
        Return MyBase.Channel.UpdateBreachAppDT(request)
    End Function
    
    ''' <summary>
    ''' The leading underscore is part of the table type's name in DsProRskMo and must be kept when
    ''' declaring variables of that type.
    ''' </summary>
    Public Sub UpdateBreachAppDT(ByVal DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
        Dim inValue As PelnoVik.RS_WelneRio.UpdateBreachAppDTRequest = New PelnoVik.RS_WelneRio.UpdateBreachAppDTRequest()
        inValue.DTApp = DTApp
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateBreachAppDT(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_UpdateBreachAppDetDT(ByVal request As PelnoVik.RS_WelneRio.UpdateBreachAppDetDTRequest) As PelnoVik.RS_WelneRio.UpdateBreachAppDetDTResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.UpdateBreachAppDetDT
        Return MyBase.Channel.UpdateBreachAppDetDT(request)
    End Function
    
    ''' <summary>
    ''' UpdateBreachAppDT and this method are separate remote calls, and nothing in this class
    ''' groups them. If one returns and the other throws, the first call's effect is not undone
    ''' here.
    ''' </summary>
    Public Sub UpdateBreachAppDetDT(ByVal DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
        Dim inValue As PelnoVik.RS_WelneRio.UpdateBreachAppDetDTRequest = New PelnoVik.RS_WelneRio.UpdateBreachAppDetDTRequest()
        inValue.DTAppDet = DTAppDet
        CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).UpdateBreachAppDetDT(inValue)
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so nothing on this side limits which rows the service deletes.
    ''' </summary>
    Public Sub DeleteAllFoBndPositionTrn() Implements PelnoVik.RS_WelneRio.IWelneRioService.DeleteAllFoBndPositionTrn
        ' No request object is involved, so callers use this implementation directly. It has no
        ' separate wrapper and no EditorBrowsable attribute.
        MyBase.Channel.DeleteAllFoBndPositionTrn
    End Sub
    
    ''' <summary>
    ''' Every rounding is a full remote call. Calling this once per row or per keystroke costs one
    ''' network round trip each time.
    ''' </summary>
    Public Function GetRoundBond(ByVal v_dAmount As Double) As Double Implements PelnoVik.RS_WelneRio.IWelneRioService.GetRoundBond
        ' The amount is sent, and the service's result is returned unchanged. No rounding happens
        ' on the client, so 1234.565, for example, comes back as whatever the service computes.
        Return MyBase.Channel.GetRoundBond(v_dAmount)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BondFoDORDAVIOTranUpadate(ByVal request As PelnoVik.RS_WelneRio.BondFoDORDAVIOTranUpadateRequest) As PelnoVik.RS_WelneRio.BondFoDORDAVIOTranUpadateResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.BondFoDORDAVIOTranUpadate
        Return MyBase.Channel.BondFoDORDAVIOTranUpadate(request)
    End Function
    
    ''' <summary>
    ''' Both arguments are sent and then replaced from the response, so doneNum ends up as the count
    ''' reported by the service, not as the caller's input.
    ''' </summary>
    Public Sub BondFoDORDAVIOTranUpadate(ByRef dtBond As System.Data.DataTable, ByRef doneNum As Integer)
        ' Both values are sent in the request, so the service sees the caller's table and starting
        ' count before it replies.
        Dim inValue As PelnoVik.RS_WelneRio.BondFoDORDAVIOTranUpadateRequest = New PelnoVik.RS_WelneRio.BondFoDORDAVIOTranUpadateRequest()
        inValue.dtBond = dtBond
        inValue.doneNum = doneNum
        Dim retVal As PelnoVik.RS_WelneRio.BondFoDORDAVIOTranUpadateResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).BondFoDORDAVIOTranUpadate(inValue)
        dtBond = retVal.dtBond
        ' Assigned only after a normal return. If the call throws, dtBond and doneNum both keep
        ' the caller's original values.
        doneNum = retVal.doneNum
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function RS_WelneRio_IWelneRioService_GetMstClientSIFlag(ByVal request As PelnoVik.RS_WelneRio.GetMstClientSIFlagRequest) As PelnoVik.RS_WelneRio.GetMstClientSIFlagResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetMstClientSIFlag
        Return MyBase.Channel.GetMstClientSIFlag(request)
    End Function
    
    ''' <summary>
    ''' FundCode is the only input and is forwarded as given. The result is a typed DsProGenFo
    ''' table.
    ''' </summary>
    Public Function GetMstClientSIFlag(ByVal FundCode As String) As DsProGenFo.SELDALIX_MstClient_GetSIDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetMstClientSIFlagRequest = New PelnoVik.RS_WelneRio.GetMstClientSIFlagRequest()
        inValue.FundCode = FundCode
        Dim retVal As PelnoVik.RS_WelneRio.GetMstClientSIFlagResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetMstClientSIFlag(inValue)
        Return retVal.GetMstClientSIFlagResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFoBndTranDuplicate(ByVal request As PelnoVik.RS_WelneRio.GetFoBndTranDuplicateRequest) As PelnoVik.RS_WelneRio.GetFoBndTranDuplicateResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBndTranDuplicate
        Return MyBase.Channel.GetFoBndTranDuplicate(request)
    End Function
    
    ''' <summary>
    ''' The unit, price and WS price are sent as exact Double values. How closely they must match is
    ''' decided by the service.
    ''' </summary>
    Public Function GetFoBndTranDuplicate(ByVal v_sStock As String, ByVal v_sFund As String, ByVal v_dtTradeDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_dWSPrice As Double, ByVal v_sCPCode As String) As dsProBndFo.FoBndPositionTrnDataTable
        ' v_dUnit, v_dPrice and v_dWSPrice are three adjacent Doubles. A call passing 5000000,
        ' 101.25 and 101.3 sets them in that order, and any swap compiles. v_sStock and v_sFund
        ' are another adjacent pair of Strings.
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBndTranDuplicateRequest = New PelnoVik.RS_WelneRio.GetFoBndTranDuplicateRequest()
        inValue.v_sStock = v_sStock
        inValue.v_sFund = v_sFund
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_dUnit = v_dUnit
        inValue.v_dPrice = v_dPrice
        inValue.v_dWSPrice = v_dWSPrice
        inValue.v_sCPCode = v_sCPCode
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBndTranDuplicateResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBndTranDuplicate(inValue)
        Return retVal.GetFoBndTranDuplicateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetFoBndPositionTrnTranApproval(ByVal request As PelnoVik.RS_WelneRio.GetFoBndPositionTrnTranApprovalRequest) As PelnoVik.RS_WelneRio.GetFoBndPositionTrnTranApprovalResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetFoBndPositionTrnTranApproval
        Return MyBase.Channel.GetFoBndPositionTrnTranApproval(request)
    End Function
    
    ''' <summary>
    ''' v_sCAClass and the trade date are the only inputs. The returned table type is the one shared
    ''' by the other position-transaction queries here.
    ''' </summary>
    Public Function GetFoBndPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As dsProBndFo.FoBndPositionTrnDataTable
        Dim inValue As PelnoVik.RS_WelneRio.GetFoBndPositionTrnTranApprovalRequest = New PelnoVik.RS_WelneRio.GetFoBndPositionTrnTranApprovalRequest()
        inValue.v_sCAClass = v_sCAClass
        inValue.v_dtTradeDate = v_dtTradeDate
        Dim retVal As PelnoVik.RS_WelneRio.GetFoBndPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetFoBndPositionTrnTranApproval(inValue)
        Return retVal.GetFoBndPositionTrnTranApprovalResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetP2PHoldingNStatic(ByVal request As PelnoVik.RS_WelneRio.GetP2PHoldingNStaticRequest) As PelnoVik.RS_WelneRio.GetP2PHoldingNStaticResponse Implements PelnoVik.RS_WelneRio.IWelneRioService.GetP2PHoldingNStatic
        Return MyBase.Channel.GetP2PHoldingNStatic(request)
    End Function
    
    ''' <summary>
    ''' iMasterFlag and iStockCycle are forwarded as given. Their accepted values are defined by the
    ''' service.
    ''' </summary>
    Public Function GetP2PHoldingNStatic(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date, ByVal iMasterFlag As Integer, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByVal v_sTrusteeOrArranger As String, ByVal iStockCycle As Integer, ByVal v_svaCoID As String) As DsProBndBo.pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable
        ' Eight values are sent in the order v_sFundGrpCode, v_dtHistoryDate, iMasterFlag,
        ' v_sStockCode, v_sMasterID, v_sTrusteeOrArranger, iStockCycle, v_svaCoID. The three
        ' adjacent Strings in the middle map to their members only by their order at the call
        ' site.
        Dim inValue As PelnoVik.RS_WelneRio.GetP2PHoldingNStaticRequest = New PelnoVik.RS_WelneRio.GetP2PHoldingNStaticRequest()
        inValue.v_sFundGrpCode = v_sFundGrpCode
        inValue.v_dtHistoryDate = v_dtHistoryDate
        inValue.iMasterFlag = iMasterFlag
        inValue.v_sStockCode = v_sStockCode
        inValue.v_sMasterID = v_sMasterID
        inValue.v_sTrusteeOrArranger = v_sTrusteeOrArranger
        inValue.iStockCycle = iStockCycle
        inValue.v_svaCoID = v_svaCoID
        Dim retVal As PelnoVik.RS_WelneRio.GetP2PHoldingNStaticResponse = CType(Me,PelnoVik.RS_WelneRio.IWelneRioService).GetP2PHoldingNStatic(inValue)
        Return retVal.GetP2PHoldingNStaticResult
    End Function
End Class
End Namespace
