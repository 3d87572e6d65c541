' Lets callers invoke each operation of the ICashService contract over a WCF channel as an
' ordinary method with plain arguments. Every operation appears twice. One method, marked Advanced
' for editor browsing, implements the interface member by passing its request message straight to
' MyBase.Channel. A public method packs its arguments into a fresh request object, calls the first
' through the ICashService interface and unwraps the response. ByRef arguments travel both ways:
' they go out in the request and are overwritten from the matching response member afterwards.
' Endpoint, binding and address come only from the constructor that built the instance, and the
' wrappers keep no state of their own between calls.
Option Strict On
Option Explicit On


Namespace RS_ExcelReport
    
    ''' <summary>
    ''' Inheriting ClientBase(Of ICashService) gives each instance one channel, plus Open, Close,
    ''' Abort and State. The channel opens on the first call if Open was not called. A faulted
    ''' instance cannot make further calls, so after an exception from any method here the caller
    ''' must Abort it and build a new client rather than retry on the same object.
    ''' DebuggerStepThrough makes the debugger step over these bodies when stepping into a call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_ExcelReport.ICashService)
        Implements PelnoVik.RS_ExcelReport.ICashService
        
        ''' <summary>
        ''' Takes binding and address from the application's configuration, using the client
        ''' endpoint declared for the ICashService contract. If configuration has no such endpoint,
        ''' or has more than one, ClientBase throws InvalidOperationException here, before any call
        ''' is made.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint whose name attribute equals endpointConfigurationName, and
        ''' takes both binding and address from that element. A name that matches no element makes
        ''' construction fail, so a misspelt name surfaces here rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding from the named configuration element but replaces its address with
        ''' remoteAddress, which ClientBase wraps in an EndpointAddress. A string that is not a
        ''' well-formed absolute URI throws at construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies the EndpointAddress itself, so it
        ''' can carry an identity or headers that a bare address string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration, so the binding and address given here are all the
        ''' channel uses. Settings on the binding such as message size limits, timeouts and security
        ''' must agree with the service's endpoint, or calls fail at run time rather than here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements ICashService.GetCashHoldingByStockCode under a prefixed name, so the public
        ''' name GetCashHoldingByStockCode below carries only the string overload. Code holding a
        ''' request object reaches this method either by this prefixed name or by casting the client
        ''' to ICashService, as the wrapper does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetCashHoldingByStockCode
            ' Forwards the request unchanged. No exception is caught here or in any wrapper, so a
            ' FaultException from the service, or a CommunicationException or TimeoutException
            ' from the transport, reaches the caller directly.
            Return MyBase.Channel.GetCashHoldingByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The result type is v_LorvoVexPositionMstHstDataTable, a different class from the
        ''' LorvoVexPositionMstHstDataTable returned by GetCashCurrentHoldingByFundNTradeDate. Under
        ''' Option Strict one cannot be assigned to a variable of the other.
        ''' </summary>
        Public Function GetCashHoldingByStockCode(ByVal v_sStocCode As String) As DsProGenBo.v_LorvoVexPositionMstHstDataTable
            ' A new request object is built on every call, so no request state carries over
            ' between calls on the same client.
            Dim inValue As PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeRequest = New PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeRequest()
            ' The stock code is copied as given, without trimming or checks, and Nothing is sent
            ' as Nothing.
            inValue.v_sStocCode = v_sStocCode
            ' The cast is needed because the public name here has no overload that takes a request
            ' object. Going through the interface lands in
            ' RS_ExcelReport_ICashService_GetCashHoldingByStockCode above, which calls the
            ' channel.
            Dim retVal As PelnoVik.RS_ExcelReport.GetCashHoldingByStockCodeResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetCashHoldingByStockCode(inValue)
            ' The table is whatever the response carries. If the response carries Nothing, Nothing
            ' is returned, so the caller must check before reading Rows.
            Return retVal.GetCashHoldingByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Unlike the prefixed methods, this implementation keeps the operation's own name, so
        ''' GetMissOutMaturedCshHoldingToGenerateMaturity has two overloads and VB picks one by
        ''' argument list. A single request object reaches this method, and four values reach the
        ''' wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetMissOutMaturedCshHoldingToGenerateMaturity
            Return MyBase.Channel.GetMissOutMaturedCshHoldingToGenerateMaturity(request)
        End Function
        
        ''' <summary>
        ''' Option Strict forbids implicit narrowing, so a Double cycle needs an explicit
        ''' conversion. For example, CInt(2.5) gives 2 and CInt(3.5) gives 4, because CInt rounds
        ''' halves to the even integer. v_MaturityDate is a plain Date and cannot be Nothing, so
        ''' passing Nothing sends Date.MinValue.
        ''' </summary>
        Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityRequest = New PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityRequest()
            ' Each argument maps to the request member of the same name. If a parameter is added
            ' to the operation, the signature, this block and the request members must change
            ' together, or the new member goes out with its default value.
            inValue.v_iCycle = v_iCycle
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            ' Both overloads share a name, so
            ' Me.GetMissOutMaturedCshHoldingToGenerateMaturity(inValue) would also resolve to the
            ' request overload. The cast keeps this wrapper on the same call path as the prefixed
            ' ones.
            Dim retVal As PelnoVik.RS_ExcelReport.GetMissOutMaturedCshHoldingToGenerateMaturityResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetMissOutMaturedCshHoldingToGenerateMaturity(inValue)
            Return retVal.GetMissOutMaturedCshHoldingToGenerateMaturityResult
        End Function
        
        ''' <summary>
        ''' Prefixed like GetCashHoldingByStockCode's implementation, so the public name
        ''' ExecuteProposeDeal below accepts only the ByRef table overload. A request object must go
        ''' through ICashService or this prefixed name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_ExecuteProposeDeal(ByVal request As PelnoVik.RS_ExcelReport.ExecuteProposeDealRequest) As PelnoVik.RS_ExcelReport.ExecuteProposeDealResponse Implements PelnoVik.RS_ExcelReport.ICashService.ExecuteProposeDeal
            Return MyBase.Channel.ExecuteProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' The table is ByRef because the response hands a table back in the same slot. After the
        ''' call, the caller's variable holds the returned table, which need not be the object
        ''' passed in. Other references to the original table therefore do not see what came back.
        ''' </summary>
        Public Function ExecuteProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ExecuteProposeDealRequest = New PelnoVik.RS_ExcelReport.ExecuteProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As PelnoVik.RS_ExcelReport.ExecuteProposeDealResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ExecuteProposeDeal(inValue)
            ' Copied back before the result is read, so the caller's table is replaced whether the
            ' operation reports True or False. It is set to Nothing if the response carries no
            ' table.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            ' The Boolean comes straight from the response. No message travels with it, so a False
            ' result carries no reason on this side.
            Return retVal.ExecuteProposeDealResult
        End Function
        
        ''' <summary>
        ''' Keeps its own name, so executeUpliftProcess is overloaded: a request object lands here,
        ''' and the long argument list lands in the wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function executeUpliftProcess(ByVal request As PelnoVik.RS_ExcelReport.executeUpliftProcessRequest) As PelnoVik.RS_ExcelReport.executeUpliftProcessResponse Implements PelnoVik.RS_ExcelReport.ICashService.executeUpliftProcess
            Return MyBase.Channel.executeUpliftProcess(request)
        End Function
        
        ''' <summary>
        ''' All arguments are positional, and many neighbours share a type. The three dates
        ''' v_dtAccDate, v_dtTradeDate and v_dtMaturityDate sit together, as do six Doubles from
        ''' v_dbCostFC to v_dbMstCostFC. Swapping two of them still compiles under Option Strict and
        ''' silently sends wrong values. Writing calls with named arguments, such as v_dbCostSC:=x,
        ''' keeps each value tied to its slot.
        ''' </summary>
        Public Function executeUpliftProcess(ByVal v_sTrnCode As String, ByVal v_sUpliftCshID As String, ByVal v_sStockCode As String, ByVal v_dbRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_iCycle As Integer, ByVal v_sFundcode As String, ByVal VarsCustodian As String, ByVal v_sSourceBankAccNo As String, ByVal v_sSettCcy As String, ByVal v_dbCostFC As Double, ByVal v_dbCostSC As Double, ByVal v_dbGrossProceed As Double, ByVal v_dbExchRateSF As Double, ByVal v_dbNetProceed As Double, ByVal v_dbMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dbIntReceive As Double, ByVal v_sTransfer As Boolean, ByVal v_sFundCodeTransfer As String, ByVal v_sCPCodeTransfer As String, ByVal v_sSourceBankAccNoTransfer As String, ByVal v_dtAccDateTransfer As Date, ByVal v_sTrnIDCapital As String, ByVal v_sKeyInBy As String, ByVal v_dtDealerKeyInDate As Date, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.executeUpliftProcessRequest = New PelnoVik.RS_ExcelReport.executeUpliftProcessRequest()
            ' Each argument is copied to the request member of the same name in declaration order.
            ' No value is checked or converted, so a negative rate or a zero face value is sent as
            ' given.
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sUpliftCshID = v_sUpliftCshID
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dbRate = v_dbRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            ' v_bManAccDate goes out next to v_dtAccDate, and v_dtAccDate is sent whatever the
            ' flag says, since a Date cannot be left empty.
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iCycle = v_iCycle
            inValue.v_sFundcode = v_sFundcode
            ' VarsCustodian lacks the v_ prefix of its neighbours, and the request member carries
            ' the same spelling, so renaming one means renaming the other.
            inValue.VarsCustodian = VarsCustodian
            inValue.v_sSourceBankAccNo = v_sSourceBankAccNo
            inValue.v_sSettCcy = v_sSettCcy
            inValue.v_dbCostFC = v_dbCostFC
            inValue.v_dbCostSC = v_dbCostSC
            inValue.v_dbGrossProceed = v_dbGrossProceed
            inValue.v_dbExchRateSF = v_dbExchRateSF
            inValue.v_dbNetProceed = v_dbNetProceed
            inValue.v_dbMstCostFC = v_dbMstCostFC
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbIntReceive = v_dbIntReceive
            ' v_sTransfer is a Boolean despite its s prefix. The transfer fund, counterparty,
            ' account and date that follow are sent whatever its value.
            inValue.v_sTransfer = v_sTransfer
            inValue.v_sFundCodeTransfer = v_sFundCodeTransfer
            inValue.v_sCPCodeTransfer = v_sCPCodeTransfer
            inValue.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            inValue.v_dtAccDateTransfer = v_dtAccDateTransfer
            inValue.v_sTrnIDCapital = v_sTrnIDCapital
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            ' The error message travels out as well as back, so whatever text the caller's
            ' variable holds before the call also reaches the service.
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_ExcelReport.executeUpliftProcessResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).executeUpliftProcess(inValue)
            ' The caller's variable is overwritten from the response on every call that returns.
            ' For example, if it held "old text" and the response carries Nothing, it holds
            ' Nothing afterwards. If the call throws, this line never runs and the variable keeps
            ' its old value.
            r_sErrMesg = retVal.r_sErrMesg
            ' The Boolean is read after the message is copied back, so a caller testing the result
            ' can rely on r_sErrMesg already reflecting this call.
            Return retVal.executeUpliftProcessResult
        End Function
        
        ''' <summary>
        ''' Keeps its own name, so executeQuickCashAdjustment is overloaded by argument list, like
        ''' executeUpliftProcess.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentRequest) As PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentResponse Implements PelnoVik.RS_ExcelReport.ICashService.executeQuickCashAdjustment
            Return MyBase.Channel.executeQuickCashAdjustment(request)
        End Function
        
        ''' <summary>
        ''' Both dates are plain Date values sent as given. A caller passing Now rather than Today
        ''' also sends the time of day, since Date carries both.
        ''' </summary>
        Public Function executeQuickCashAdjustment(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentRequest = New PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentRequest()
            inValue.v_sqMasterID = v_sqMasterID
            inValue.v_dbRate = v_dbRate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            ' Sent out as well as read back, in the same round trip as r_sErrMesg in
            ' executeUpliftProcess.
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_ExcelReport.executeQuickCashAdjustmentResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).executeQuickCashAdjustment(inValue)
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.executeQuickCashAdjustmentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetCashFlowTrnByBizDateNStockCurr
            Return MyBase.Channel.GetCashFlowTrnByBizDateNStockCurr(request)
        End Function
        
        ''' <summary>
        ''' sFundCode lacks the v_ prefix used by the other arguments, and the request member
        ''' matches that spelling. v_iCycle is an Integer, so under Option Strict a Long or Double
        ''' must be converted explicitly before the call.
        ''' </summary>
        Public Function GetCashFlowTrnByBizDateNStockCurr(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrRequest = New PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrRequest()
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iCycle = v_iCycle
            inValue.sFundCode = sFundCode
            inValue.v_sCurrentCompanyID = v_sCurrentCompanyID
            Dim retVal As PelnoVik.RS_ExcelReport.GetCashFlowTrnByBizDateNStockCurrResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetCashFlowTrnByBizDateNStockCurr(inValue)
            ' Returns DsProCshBo.aaDORDAVIOCashFlowTrnDataTable, which no wrapper here takes back.
            ' UpdateCashFlowTrn takes only an ID and an Integer leg.
            Return retVal.GetCashFlowTrnByBizDateNStockCurrResult
        End Function
        
        ''' <summary>
        ''' Keeps its own name, so UpdateCashFlowTrn is overloaded: a request object lands here, and
        ''' an ID plus a leg land in the wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_ExcelReport.UpdateCashFlowTrnRequest) As PelnoVik.RS_ExcelReport.UpdateCashFlowTrnResponse Implements PelnoVik.RS_ExcelReport.ICashService.UpdateCashFlowTrn
            Return MyBase.Channel.UpdateCashFlowTrn(request)
        End Function
        
        ''' <summary>
        ''' Only the cash ID and the settlement leg are sent. v_iSettlementLeg is an Integer passed
        ''' as is, with no range check on this side.
        ''' </summary>
        Public Function UpdateCashFlowTrn(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.UpdateCashFlowTrnRequest = New PelnoVik.RS_ExcelReport.UpdateCashFlowTrnRequest()
            inValue.v_sCshID = v_sCshID
            inValue.v_iSettlementLeg = v_iSettlementLeg
            Dim retVal As PelnoVik.RS_ExcelReport.UpdateCashFlowTrnResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).UpdateCashFlowTrn(inValue)
            Return retVal.UpdateCashFlowTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_ExcelReport.GetFoCshBankDetailRequest) As PelnoVik.RS_ExcelReport.GetFoCshBankDetailResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetFoCshBankDetail
            Return MyBase.Channel.GetFoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProCshFo._FoCshBankDetailDataTable, the same class that SaveFundBankDetail and
        ''' SaveCapTrn take ByRef. A table read here can therefore be edited and passed to either
        ''' one without conversion.
        ''' </summary>
        Public Function GetFoCshBankDetail(ByVal v_sFundCode As String, ByVal v_sCurrency As String) As DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetFoCshBankDetailRequest = New PelnoVik.RS_ExcelReport.GetFoCshBankDetailRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_ExcelReport.GetFoCshBankDetailResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetFoCshBankDetail(inValue)
            Return retVal.GetFoCshBankDetailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveFundBankDetail(ByVal request As PelnoVik.RS_ExcelReport.SaveFundBankDetailRequest) As PelnoVik.RS_ExcelReport.SaveFundBankDetailResponse Implements PelnoVik.RS_ExcelReport.ICashService.SaveFundBankDetail
            Return MyBase.Channel.SaveFundBankDetail(request)
        End Function
        
        ''' <summary>
        ''' The table goes out, and the returned one replaces the caller's variable, as in
        ''' ExecuteProposeDeal. The fund code and currency are sent alongside it and are not read
        ''' back.
        ''' </summary>
        Public Function SaveFundBankDetail(ByRef r_DTFundBankTrn As DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.SaveFundBankDetailRequest = New PelnoVik.RS_ExcelReport.SaveFundBankDetailRequest()
            inValue.r_DTFundBankTrn = r_DTFundBankTrn
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_ExcelReport.SaveFundBankDetailResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).SaveFundBankDetail(inValue)
            ' Replaced before the result is read, so even a False result leaves the caller holding
            ' the returned table.
            r_DTFundBankTrn = retVal.r_DTFundBankTrn
            Return retVal.SaveFundBankDetailResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public name SaveCapTrn takes only the ByRef table. A request object
        ''' goes through ICashService or this name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_SaveCapTrn(ByVal request As PelnoVik.RS_ExcelReport.SaveCapTrnRequest) As PelnoVik.RS_ExcelReport.SaveCapTrnResponse Implements PelnoVik.RS_ExcelReport.ICashService.SaveCapTrn
            Return MyBase.Channel.SaveCapTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes the same bank-detail table class as SaveFundBankDetail, but sends no fund code or
        ''' currency with it, so only the rows travel.
        ''' </summary>
        Public Function SaveCapTrn(ByRef r_DTCAPTrn As DsProCshFo._FoCshBankDetailDataTable) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.SaveCapTrnRequest = New PelnoVik.RS_ExcelReport.SaveCapTrnRequest()
            inValue.r_DTCAPTrn = r_DTCAPTrn
            Dim retVal As PelnoVik.RS_ExcelReport.SaveCapTrnResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).SaveCapTrn(inValue)
            r_DTCAPTrn = retVal.r_DTCAPTrn
            Return retVal.SaveCapTrnResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public GetCshReserveTrnByReserveID accepts only the reserve ID string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetCshReserveTrnByReserveID
            Return MyBase.Channel.GetCshReserveTrnByReserveID(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProCshBo.LorvoVexCashReservationTrnDataTable, the class that
        ''' UpdateCshReserveTrn, AddBatchCashReservation and ListCashReservationTrn also use. Rows
        ''' fetched here can therefore be edited and sent back through UpdateCshReserveTrn without
        ''' changing type.
        ''' </summary>
        Public Function GetCshReserveTrnByReserveID(ByVal v_sReserveID As String) As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDRequest = New PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDRequest()
            inValue.v_sReserveID = v_sReserveID
            Dim retVal As PelnoVik.RS_ExcelReport.GetCshReserveTrnByReserveIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetCshReserveTrnByReserveID(inValue)
            Return retVal.GetCshReserveTrnByReserveIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public UpdateCshReserveTrn is a Sub taking only the table, while this
        ''' method still returns the response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_UpdateCshReserveTrn(ByVal request As PelnoVik.RS_ExcelReport.UpdateCshReserveTrnRequest) As PelnoVik.RS_ExcelReport.UpdateCshReserveTrnResponse Implements PelnoVik.RS_ExcelReport.ICashService.UpdateCshReserveTrn
            Return MyBase.Channel.UpdateCshReserveTrn(request)
        End Function
        
        ''' <summary>
        ''' A Sub that passes nothing back: v_DT is ByVal, and no response member is copied to the
        ''' caller. Returning without an exception is the only sign the call completed.
        ''' </summary>
        Public Sub UpdateCshReserveTrn(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Dim inValue As PelnoVik.RS_ExcelReport.UpdateCshReserveTrnRequest = New PelnoVik.RS_ExcelReport.UpdateCshReserveTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_ExcelReport.UpdateCshReserveTrnResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).UpdateCshReserveTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealResponse Implements PelnoVik.RS_ExcelReport.ICashService.UpdateMasterRatioFlagForProposeDeal
            Return MyBase.Channel.UpdateMasterRatioFlagForProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' A Sub with no result, like UpdateCshReserveTrn. v_iRatio is an Integer sent as given,
        ''' and the master ID is sent without checks.
        ''' </summary>
        Public Sub UpdateMasterRatioFlagForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
            Dim inValue As PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealRequest = New PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iRatio = v_iRatio
            Dim retVal As PelnoVik.RS_ExcelReport.UpdateMasterRatioFlagForProposeDealResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).UpdateMasterRatioFlagForProposeDeal(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadMaturity(ByVal request As PelnoVik.RS_ExcelReport.DownloadMaturityRequest) As PelnoVik.RS_ExcelReport.DownloadMaturityResponse Implements PelnoVik.RS_ExcelReport.ICashService.DownloadMaturity
            Return MyBase.Channel.DownloadMaturity(request)
        End Function
        
        ''' <summary>
        ''' Three Date arguments sit together: v_MaturityDate, v_dtBizDate and v_dtHistoryDate.
        ''' Passing them in another order compiles and sends wrong dates. All strings, including
        ''' v_sUser, are sent as given, and Nothing is not replaced by a default.
        ''' </summary>
        Public Function DownloadMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String) As DsProCshBo.pBoCshDownloadMaturityDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.DownloadMaturityRequest = New PelnoVik.RS_ExcelReport.DownloadMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_Trustee = v_Trustee
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_ExcelReport.DownloadMaturityResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).DownloadMaturity(inValue)
            Return retVal.DownloadMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealRequest) As PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealResponse Implements PelnoVik.RS_ExcelReport.ICashService.DownloadMaturityProposeDeal
            Return MyBase.Channel.DownloadMaturityProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' Returns a DsProGenBo table, while DownloadMaturity, DownloadOmnibusMaturity and
        ''' DownloadAllSettledMaturity return DsProCshBo tables. Under Option Strict their results
        ''' cannot share a variable with this one.
        ''' </summary>
        Public Function DownloadMaturityProposeDeal(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String) As DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealRequest = New PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CurrencyCode = v_CurrencyCode
            Dim retVal As PelnoVik.RS_ExcelReport.DownloadMaturityProposeDealResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).DownloadMaturityProposeDeal(inValue)
            Return retVal.DownloadMaturityProposeDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityRequest) As PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityResponse Implements PelnoVik.RS_ExcelReport.ICashService.DownloadOmnibusMaturity
            Return MyBase.Channel.DownloadOmnibusMaturity(request)
        End Function
        
        ''' <summary>
        ''' Takes the company, maturity date, counterparty and fund like DownloadMaturity, but
        ''' without the business date, history date, trustee or user.
        ''' </summary>
        Public Function DownloadOmnibusMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String) As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityRequest = New PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            Dim retVal As PelnoVik.RS_ExcelReport.DownloadOmnibusMaturityResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).DownloadOmnibusMaturity(inValue)
            Return retVal.DownloadOmnibusMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityRequest) As PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityResponse Implements PelnoVik.RS_ExcelReport.ICashService.DownloadAllSettledMaturity
            Return MyBase.Channel.DownloadAllSettledMaturity(request)
        End Function
        
        ''' <summary>
        ''' Sends a user name but no counterparty, unlike DownloadMaturity. The maturity date is a
        ''' plain Date, so a maturity cannot be omitted.
        ''' </summary>
        Public Function DownloadAllSettledMaturity(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String) As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityRequest = New PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityRequest()
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_ExcelReport.DownloadAllSettledMaturityResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).DownloadAllSettledMaturity(inValue)
            Return retVal.DownloadAllSettledMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFoCash(ByVal request As PelnoVik.RS_ExcelReport.GetAllFoCashRequest) As PelnoVik.RS_ExcelReport.GetAllFoCashResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetAllFoCash
            Return MyBase.Channel.GetAllFoCash(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments but still sends an empty request object, because the channel
        ''' operation accepts only a request message.
        ''' </summary>
        Public Function GetAllFoCash() As DsProCshFo.sp_GetPlacementandProposeDealDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetAllFoCashRequest = New PelnoVik.RS_ExcelReport.GetAllFoCashRequest()
            Dim retVal As PelnoVik.RS_ExcelReport.GetAllFoCashResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetAllFoCash(inValue)
            Return retVal.GetAllFoCashResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadPlacement(ByVal request As PelnoVik.RS_ExcelReport.DownloadPlacementRequest) As PelnoVik.RS_ExcelReport.DownloadPlacementResponse Implements PelnoVik.RS_ExcelReport.ICashService.DownloadPlacement
            Return MyBase.Channel.DownloadPlacement(request)
        End Function
        
        ''' <summary>
        ''' v_OmnibusFlag is an Integer, not a Boolean, so any Integer value is sent as given. The
        ''' returned FoCshPositionTrnDataTable is the class EditPlacement takes, so downloaded
        ''' placements can be edited and sent back without conversion.
        ''' </summary>
        Public Function DownloadPlacement(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String) As DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.DownloadPlacementRequest = New PelnoVik.RS_ExcelReport.DownloadPlacementRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_PlaceDate = v_PlaceDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_OmnibusFlag = v_OmnibusFlag
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_ExcelReport.DownloadPlacementResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).DownloadPlacement(inValue)
            Return retVal.DownloadPlacementResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public name DeleteFoCshPositionTrnByID accepts only the transaction ID
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.DeleteFoCshPositionTrnByID
            Return MyBase.Channel.DeleteFoCshPositionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' Sends only the transaction ID. CancelTradeFoCshPositionTrnByID takes the same ID plus
        ''' who keyed it in and when, so the two calls are not interchangeable, even though both
        ''' return a Boolean.
        ''' </summary>
        Public Function DeleteFoCshPositionTrnByID(ByVal v_CashTrnID As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDRequest = New PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            Dim retVal As PelnoVik.RS_ExcelReport.DeleteFoCshPositionTrnByIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).DeleteFoCshPositionTrnByID(inValue)
            Return retVal.DeleteFoCshPositionTrnByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.CancelTradeFoCshPositionTrnByID
            Return MyBase.Channel.CancelTradeFoCshPositionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' v_dtkeyintime is a Date and carries the time of day. Passing Now sends the current time,
        ''' while Today sends midnight of the current day.
        ''' </summary>
        Public Function CancelTradeFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDRequest = New PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtkeyintime = v_dtkeyintime
            Dim retVal As PelnoVik.RS_ExcelReport.CancelTradeFoCshPositionTrnByIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).CancelTradeFoCshPositionTrnByID(inValue)
            Return retVal.CancelTradeFoCshPositionTrnByIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public name EditPlacement accepts only the position table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_EditPlacement(ByVal request As PelnoVik.RS_ExcelReport.EditPlacementRequest) As PelnoVik.RS_ExcelReport.EditPlacementResponse Implements PelnoVik.RS_ExcelReport.ICashService.EditPlacement
            Return MyBase.Channel.EditPlacement(request)
        End Function
        
        ''' <summary>
        ''' DT is ByVal, and nothing from the response except the Boolean is copied back to the
        ''' caller, unlike the ByRef table wrappers.
        ''' </summary>
        Public Function EditPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.EditPlacementRequest = New PelnoVik.RS_ExcelReport.EditPlacementRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_ExcelReport.EditPlacementResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).EditPlacement(inValue)
            Return retVal.EditPlacementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_ExcelReport.GetOmnibusGroupingListRequest) As PelnoVik.RS_ExcelReport.GetOmnibusGroupingListResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetOmnibusGroupingList
            Return MyBase.Channel.GetOmnibusGroupingList(request)
        End Function
        
        ''' <summary>
        ''' v_MaturityDate is Nullable(Of Date), so Nothing sends no date at all, whereas the
        ''' download methods take a plain Date that cannot be empty. For example, passing Nothing
        ''' gives HasValue = False, and passing a date gives HasValue = True with that date.
        ''' </summary>
        Public Function GetOmnibusGroupingList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Nullable(Of Date), ByVal v_Custodian As String) As DsProCshBo.pBoCshOmnibusGroupSelectDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetOmnibusGroupingListRequest = New PelnoVik.RS_ExcelReport.GetOmnibusGroupingListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Dim retVal As PelnoVik.RS_ExcelReport.GetOmnibusGroupingListResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetOmnibusGroupingList(inValue)
            Return retVal.GetOmnibusGroupingListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_ExcelReport.GetOmnibusFundsListRequest) As PelnoVik.RS_ExcelReport.GetOmnibusFundsListResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetOmnibusFundsList
            Return MyBase.Channel.GetOmnibusFundsList(request)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as GetOmnibusGroupingList, including the nullable maturity
        ''' date, but returns a funds table of a different class.
        ''' </summary>
        Public Function GetOmnibusFundsList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Nullable(Of Date), ByVal v_Custodian As String) As DsProCshBo.pBoCshOmnibusFundsSelectDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetOmnibusFundsListRequest = New PelnoVik.RS_ExcelReport.GetOmnibusFundsListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Dim retVal As PelnoVik.RS_ExcelReport.GetOmnibusFundsListResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetOmnibusFundsList(inValue)
            Return retVal.GetOmnibusFundsListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_ExcelReport.ReverseCashMultipleEventRequest) As PelnoVik.RS_ExcelReport.ReverseCashMultipleEventResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseCashMultipleEvent
            Return MyBase.Channel.ReverseCashMultipleEvent(request)
        End Function
        
        ''' <summary>
        ''' The two Booleans sit side by side, so (id, True, False) and (id, False, True) both
        ''' compile. The placement flag comes first and the maturity flag second, and calls must
        ''' keep that order.
        ''' </summary>
        Public Function ReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseCashMultipleEventRequest = New PelnoVik.RS_ExcelReport.ReverseCashMultipleEventRequest()
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseCashMultipleEventResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseCashMultipleEvent(inValue)
            Return retVal.ReverseCashMultipleEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCashReservation(ByVal request As PelnoVik.RS_ExcelReport.AddCashReservationRequest) As PelnoVik.RS_ExcelReport.AddCashReservationResponse Implements PelnoVik.RS_ExcelReport.ICashService.AddCashReservation
            Return MyBase.Channel.AddCashReservation(request)
        End Function
        
        ''' <summary>
        ''' v_sUpdateMode and v_sReserveID are free strings sent as given, and this side does not
        ''' check them against each other. The amount is a Double with no rounding applied here, so
        ''' a value computed as 0.1 + 0.2 goes out as 0.30000000000000004.
        ''' </summary>
        Public Function AddCashReservation(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.AddCashReservationRequest = New PelnoVik.RS_ExcelReport.AddCashReservationRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurr = v_sCurr
            inValue.v_dtReserveStartDate = v_dtReserveStartDate
            inValue.v_dtReserveEndDate = v_dtReserveEndDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbAmount = v_dbAmount
            inValue.v_sUpdateMode = v_sUpdateMode
            inValue.v_sReserveID = v_sReserveID
            Dim retVal As PelnoVik.RS_ExcelReport.AddCashReservationResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).AddCashReservation(inValue)
            Return retVal.AddCashReservationResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public AddBatchCashReservation accepts only the reservation table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_AddBatchCashReservation(ByVal request As PelnoVik.RS_ExcelReport.AddBatchCashReservationRequest) As PelnoVik.RS_ExcelReport.AddBatchCashReservationResponse Implements PelnoVik.RS_ExcelReport.ICashService.AddBatchCashReservation
            Return MyBase.Channel.AddBatchCashReservation(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole reservation table ByVal and returns only a Boolean. Unlike
        ''' SaveFundBankDetail, the caller's table is not replaced afterwards.
        ''' </summary>
        Public Function AddBatchCashReservation(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.AddBatchCashReservationRequest = New PelnoVik.RS_ExcelReport.AddBatchCashReservationRequest()
            inValue.DTCashReserve = DTCashReserve
            Dim retVal As PelnoVik.RS_ExcelReport.AddBatchCashReservationResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).AddBatchCashReservation(inValue)
            Return retVal.AddBatchCashReservationResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListCashReservationTrn(ByVal request As PelnoVik.RS_ExcelReport.ListCashReservationTrnRequest) As PelnoVik.RS_ExcelReport.ListCashReservationTrnResponse Implements PelnoVik.RS_ExcelReport.ICashService.ListCashReservationTrn
            Return MyBase.Channel.ListCashReservationTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes one fund and one date. The date is a plain Date, so this overload cannot request a
        ''' listing without a date.
        ''' </summary>
        Public Function ListCashReservationTrn(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date) As DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.ListCashReservationTrnRequest = New PelnoVik.RS_ExcelReport.ListCashReservationTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtReserveDate = v_dtReserveDate
            Dim retVal As PelnoVik.RS_ExcelReport.ListCashReservationTrnResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ListCashReservationTrn(inValue)
            Return retVal.ListCashReservationTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankCharges(ByVal request As PelnoVik.RS_ExcelReport.GetBankChargesRequest) As PelnoVik.RS_ExcelReport.GetBankChargesResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetBankCharges
            Return MyBase.Channel.GetBankCharges(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProCshBo.sp_CalcBankChargesDataTable, the class UploadBankChargestoMJ takes as
        ''' v_DT, so the table can be passed on as is.
        ''' </summary>
        Public Function GetBankCharges(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String) As DsProCshBo.sp_CalcBankChargesDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetBankChargesRequest = New PelnoVik.RS_ExcelReport.GetBankChargesRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_dDFBankCharges = v_dDFBankCharges
            inValue.v_dMaxAmount = v_dMaxAmount
            inValue.v_sCO_ID = v_sCO_ID
            Dim retVal As PelnoVik.RS_ExcelReport.GetBankChargesResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetBankCharges(inValue)
            Return retVal.GetBankChargesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_ExcelReport.UploadBankChargestoMJRequest) As PelnoVik.RS_ExcelReport.UploadBankChargestoMJResponse Implements PelnoVik.RS_ExcelReport.ICashService.UploadBankChargestoMJ
            Return MyBase.Channel.UploadBankChargestoMJ(request)
        End Function
        
        ''' <summary>
        ''' The argument order differs from GetBankCharges: here the settlement date comes second
        ''' and the transaction code last. v_sCompanyID, v_sGlobalCurr and v_sTrnCode are all
        ''' strings, so copying the argument order from a GetBankCharges call compiles and sends
        ''' values in the wrong slots.
        ''' </summary>
        Public Function UploadBankChargestoMJ(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.UploadBankChargestoMJRequest = New PelnoVik.RS_ExcelReport.UploadBankChargestoMJRequest()
            inValue.v_DT = v_DT
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_ExcelReport.UploadBankChargestoMJResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).UploadBankChargestoMJ(inValue)
            Return retVal.UploadBankChargestoMJResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetCashCurrentHoldingByFundNTradeDate
            Return MyBase.Channel.GetCashCurrentHoldingByFundNTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the DsProGenBo master-history class that GetCshHoldingForNorrotor also returns,
        ''' so their results can share a variable.
        ''' </summary>
        Public Function GetCashCurrentHoldingByFundNTradeDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateRequest = New PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_ExcelReport.GetCashCurrentHoldingByFundNTradeDateResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetCashCurrentHoldingByFundNTradeDate(inValue)
            Return retVal.GetCashCurrentHoldingByFundNTradeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFRXTrnListing(ByVal request As PelnoVik.RS_ExcelReport.GetFRXTrnListingRequest) As PelnoVik.RS_ExcelReport.GetFRXTrnListingResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetFRXTrnListing
            Return MyBase.Channel.GetFRXTrnListing(request)
        End Function
        
        ''' <summary>
        ''' The typed position table returned here derives from System.Data.DataTable. It can
        ''' therefore be passed as is to ReverseFRXEvent, which takes an untyped DataTable.
        ''' </summary>
        Public Function GetFRXTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetFRXTrnListingRequest = New PelnoVik.RS_ExcelReport.GetFRXTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_ExcelReport.GetFRXTrnListingResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetFRXTrnListing(inValue)
            Return retVal.GetFRXTrnListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseFRXEvent(ByVal request As PelnoVik.RS_ExcelReport.ReverseFRXEventRequest) As PelnoVik.RS_ExcelReport.ReverseFRXEventResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseFRXEvent
            Return MyBase.Channel.ReverseFRXEvent(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped DataTable, so Option Strict cannot check which table is passed. The two
        ''' Dates are adjacent, with v_dtRevAccDate first and v_dtRevDate second, and reversing them
        ''' compiles.
        ''' </summary>
        Public Function ReverseFRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseFRXEventRequest = New PelnoVik.RS_ExcelReport.ReverseFRXEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseFRXEventResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseFRXEvent(inValue)
            Return retVal.ReverseFRXEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordRequest) As PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseReverseRepoRecord
            Return MyBase.Channel.ReverseReverseRepoRecord(request)
        End Function
        
        ''' <summary>
        ''' The transaction and facility IDs are adjacent strings, so swapping them compiles. The
        ''' two Boolean flags follow the same placement-then-maturity order as
        ''' ReverseCashMultipleEvent.
        ''' </summary>
        Public Function ReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordRequest = New PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_sFacilityID = v_sFacilityID
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseReverseRepoRecordResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseReverseRepoRecord(inValue)
            Return retVal.ReverseReverseRepoRecordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseReverseBondView(ByVal request As PelnoVik.RS_ExcelReport.ReverseReverseBondViewRequest) As PelnoVik.RS_ExcelReport.ReverseReverseBondViewResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseReverseBondView
            Return MyBase.Channel.ReverseReverseBondView(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund and two adjacent dates, placement first and maturity second, and returns a
        ''' DsProCshBo table. Nothing is passed ByRef and no Boolean result comes back.
        ''' </summary>
        Public Function ReverseReverseBondView(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date) As DsProCshBo.sp_GetReverseRepoBondViewDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseReverseBondViewRequest = New PelnoVik.RS_ExcelReport.ReverseReverseBondViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseReverseBondViewResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseReverseBondView(inValue)
            Return retVal.ReverseReverseBondViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseRepoCreateBBBC
            Return MyBase.Channel.ReverseRepoCreateBBBC(request)
        End Function
        
        ''' <summary>
        ''' v_sDTCol is ByRef despite its v_ prefix. The caller's DataTable variable is replaced by
        ''' the one the response carries, even when the result is False.
        ''' </summary>
        Public Function ReverseRepoCreateBBBC(ByRef v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sMaturityDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCRequest = New PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCRequest()
            inValue.v_sDTCol = v_sDTCol
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sPlaceDate = v_sPlaceDate
            inValue.v_sMaturityDate = v_sMaturityDate
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseRepoCreateBBBCResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseRepoCreateBBBC(inValue)
            v_sDTCol = retVal.v_sDTCol
            Return retVal.ReverseRepoCreateBBBCResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public ReverseRepoUpdateThreshold accepts only the DataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseRepoUpdateThreshold
            Return MyBase.Channel.ReverseRepoUpdateThreshold(request)
        End Function
        
        ''' <summary>
        ''' Here v_sDTCol is ByVal, unlike in ReverseRepoCreateBBBC, so the caller keeps its own
        ''' table reference and only the Boolean comes back.
        ''' </summary>
        Public Function ReverseRepoUpdateThreshold(ByVal v_sDTCol As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdRequest = New PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdRequest()
            inValue.v_sDTCol = v_sDTCol
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseRepoUpdateThresholdResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseRepoUpdateThreshold(inValue)
            Return retVal.ReverseRepoUpdateThresholdResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetMarginByEditqEventTrxID
            Return MyBase.Channel.GetMarginByEditqEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' This returns DsProCshBo.LorvoVexPositionTrnDataTable. The position tables from
        ''' GetPositionTrnByqTrnCodeqMasterID, GetFRXTrnListing and the other lookups are
        ''' DsProGenBo.LorvoVexPositionTrnDataTable. The names match but the classes do not, so moving
        ''' rows between them needs a copy or a merge.
        ''' </summary>
        Public Function GetMarginByEditqEventTrxID(ByVal v_qTrnID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
            ' GetTransactionbyqEventTrxID returns the same DsProCshBo position class, so the
            ' results of the two calls can share a variable.
            Dim inValue As PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDRequest = New PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDRequest()
            inValue.v_qTrnID = v_qTrnID
            Dim retVal As PelnoVik.RS_ExcelReport.GetMarginByEditqEventTrxIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetMarginByEditqEventTrxID(inValue)
            Return retVal.GetMarginByEditqEventTrxIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetPositionTrnByqTrnCodeqMasterID
            Return MyBase.Channel.GetPositionTrnByqTrnCodeqMasterID(request)
        End Function
        
        ''' <summary>
        ''' Both IDs are adjacent strings, v_qTrnID first and v_qMasterID second, so swapping them
        ''' compiles.
        ''' </summary>
        Public Function GetPositionTrnByqTrnCodeqMasterID(ByVal v_qTrnID As String, ByVal v_qMasterID As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDRequest = New PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDRequest()
            inValue.v_qTrnID = v_qTrnID
            inValue.v_qMasterID = v_qMasterID
            Dim retVal As PelnoVik.RS_ExcelReport.GetPositionTrnByqTrnCodeqMasterIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetPositionTrnByqTrnCodeqMasterID(inValue)
            Return retVal.GetPositionTrnByqTrnCodeqMasterIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_GetMarginByqFacilityID(ByVal request As PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDRequest) As PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetMarginByqFacilityID
            Return MyBase.Channel.GetMarginByqFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Returns DsProGenBo.LorvoVexManualJournalTrnDataTable, a different class from the
        ''' position table returned by GetMarginByEditqEventTrxID.
        ''' </summary>
        Public Function GetMarginByqFacilityID(ByVal v_qFacID As String) As DsProGenBo.LorvoVexManualJournalTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDRequest = New PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDRequest()
            inValue.v_qFacID = v_qFacID
            Dim retVal As PelnoVik.RS_ExcelReport.GetMarginByqFacilityIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetMarginByqFacilityID(inValue)
            Return retVal.GetMarginByqFacilityIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_ReverseMargin(ByVal request As PelnoVik.RS_ExcelReport.ReverseMarginRequest) As PelnoVik.RS_ExcelReport.ReverseMarginResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseMargin
            Return MyBase.Channel.ReverseMargin(request)
        End Function
        
        ''' <summary>
        ''' Takes an event ID, while ReverseMarginByFacilityID takes a facility ID. Both are
        ''' strings, so calling the wrong method compiles.
        ''' </summary>
        Public Function ReverseMargin(ByVal v_EventID As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseMarginRequest = New PelnoVik.RS_ExcelReport.ReverseMarginRequest()
            inValue.v_EventID = v_EventID
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseMarginResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseMargin(inValue)
            Return retVal.ReverseMarginResult
        End Function
        
        ''' <summary>
        ''' Prefixed, so the public ReverseMarginByFacilityID accepts only the facility ID string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.ReverseMarginByFacilityID
            Return MyBase.Channel.ReverseMarginByFacilityID(request)
        End Function
        
        Public Function ReverseMarginByFacilityID(ByVal v_qFacilityID As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDRequest = New PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDRequest()
            inValue.v_qFacilityID = v_qFacilityID
            Dim retVal As PelnoVik.RS_ExcelReport.ReverseMarginByFacilityIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).ReverseMarginByFacilityID(inValue)
            Return retVal.ReverseMarginByFacilityIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUpliftmentListing(ByVal request As PelnoVik.RS_ExcelReport.GetUpliftmentListingRequest) As PelnoVik.RS_ExcelReport.GetUpliftmentListingResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetUpliftmentListing
            Return MyBase.Channel.GetUpliftmentListing(request)
        End Function
        
        ''' <summary>
        ''' The result is DsProCshBo.LorvoVexPositionMstHstDataTable, not the DsProGenBo class of the
        ''' same name returned by the holding lookups. Code that handles both needs separate
        ''' variables.
        ''' </summary>
        Public Function GetUpliftmentListing(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date) As DsProCshBo.LorvoVexPositionMstHstDataTable
            ' Both dates are plain Date values and adjacent, with v_sPrematureDate first and
            ' v_sLastMaturityDate second, so swapping them compiles.
            Dim inValue As PelnoVik.RS_ExcelReport.GetUpliftmentListingRequest = New PelnoVik.RS_ExcelReport.GetUpliftmentListingRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_sPrematureDate = v_sPrematureDate
            inValue.v_sLastMaturityDate = v_sLastMaturityDate
            Dim retVal As PelnoVik.RS_ExcelReport.GetUpliftmentListingResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetUpliftmentListing(inValue)
            Return retVal.GetUpliftmentListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetTransactionbyqEventTrxID
            Return MyBase.Channel.GetTransactionbyqEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' Sends a single event transaction ID and returns the DsProCshBo position table, with no
        ''' other arguments.
        ''' </summary>
        Public Function GetTransactionbyqEventTrxID(ByVal v_sqEventTrxID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDRequest = New PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            Dim retVal As PelnoVik.RS_ExcelReport.GetTransactionbyqEventTrxIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetTransactionbyqEventTrxID(inValue)
            Return retVal.GetTransactionbyqEventTrxIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_UpdateFacilityTrn(ByVal request As PelnoVik.RS_ExcelReport.UpdateFacilityTrnRequest) As PelnoVik.RS_ExcelReport.UpdateFacilityTrnResponse Implements PelnoVik.RS_ExcelReport.ICashService.UpdateFacilityTrn
            Return MyBase.Channel.UpdateFacilityTrn(request)
        End Function
        
        ''' <summary>
        ''' A Sub like UpdateCshReserveTrn. It takes the facility table class that
        ''' GetFacilitybyFacilityID returns, so a facility can be fetched, edited and sent back
        ''' without conversion. No result comes back beyond the absence of an exception.
        ''' </summary>
        Public Sub UpdateFacilityTrn(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable)
            Dim inValue As PelnoVik.RS_ExcelReport.UpdateFacilityTrnRequest = New PelnoVik.RS_ExcelReport.UpdateFacilityTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_ExcelReport.UpdateFacilityTrnResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).UpdateFacilityTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed, so the public GetFacilitybyFacilityID accepts only the facility ID string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_ExcelReport_ICashService_GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetFacilitybyFacilityID
            Return MyBase.Channel.GetFacilitybyFacilityID(request)
        End Function
        
        Public Function GetFacilitybyFacilityID(ByVal v_sqFacilityID As String) As DsProCshBo.BoCshFacilityTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDRequest = New PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDRequest()
            inValue.v_sqFacilityID = v_sqFacilityID
            Dim retVal As PelnoVik.RS_ExcelReport.GetFacilitybyFacilityIDResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetFacilitybyFacilityID(inValue)
            Return retVal.GetFacilitybyFacilityIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetCshMaturityForNorrotor
            Return MyBase.Channel.GetCshMaturityForNorrotor(request)
        End Function
        
        ''' <summary>
        ''' Despite the s prefix, v_sTradeDate and v_sMaturityDate are Dates, and v_sUnitFaceValue
        ''' and v_sInterestRate are Doubles. The face value and rate sit together, so passing 5.25
        ''' then 1000 instead of 1000 then 5.25 compiles and sends the values swapped.
        ''' </summary>
        Public Function GetCshMaturityForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorRequest = New PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTradeDate = v_sTradeDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sInterestRate = v_sInterestRate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_ExcelReport.GetCshMaturityForNorrotorResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetCshMaturityForNorrotor(inValue)
            Return retVal.GetCshMaturityForNorrotorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetCshHoldingForNorrotor
            Return MyBase.Channel.GetCshHoldingForNorrotor(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as GetCshMaturityForNorrotor, but takes a purchase date instead of a
        ''' trade date and no currency. It returns a master-history table instead of a position
        ''' table.
        ''' </summary>
        Public Function GetCshHoldingForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorRequest = New PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPurchaseDate = v_sPurchaseDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sRate = v_sRate
            Dim retVal As PelnoVik.RS_ExcelReport.GetCshHoldingForNorrotorResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetCshHoldingForNorrotor(inValue)
            Return retVal.GetCshHoldingForNorrotorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse Implements PelnoVik.RS_ExcelReport.ICashService.GetPositionTrnbyTrnCodeFundCodeTradeDate
            Return MyBase.Channel.GetPositionTrnbyTrnCodeFundCodeTradeDate(request)
        End Function
        
        ''' <summary>
        ''' The fund code comes before the transaction code, the reverse of the method name. Both
        ''' are strings, so a call written in the name's order compiles and sends them swapped.
        ''' </summary>
        Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest = New PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTradeDate = v_sTradeDate
            Dim retVal As PelnoVik.RS_ExcelReport.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).GetPositionTrnbyTrnCodeFundCodeTradeDate(inValue)
            Return retVal.GetPositionTrnbyTrnCodeFundCodeTradeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SellBA(ByVal request As PelnoVik.RS_ExcelReport.SellBARequest) As PelnoVik.RS_ExcelReport.SellBAResponse Implements PelnoVik.RS_ExcelReport.ICashService.SellBA
            Return MyBase.Channel.SellBA(request)
        End Function
        
        ''' <summary>
        ''' The sell and value dates are both Dates, with the Double rate between them. The
        ''' counterparty and stock codes are adjacent strings, so swapping them still compiles.
        ''' </summary>
        Public Function SellBA(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.SellBARequest = New PelnoVik.RS_ExcelReport.SellBARequest()
            inValue.v_EventID = v_EventID
            inValue.v_sSellDate = v_sSellDate
            inValue.v_sSellRate = v_sSellRate
            inValue.v_sValueDate = v_sValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_ExcelReport.SellBAResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).SellBA(inValue)
            Return retVal.SellBAResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CancelCashReservation(ByVal request As PelnoVik.RS_ExcelReport.CancelCashReservationRequest) As PelnoVik.RS_ExcelReport.CancelCashReservationResponse Implements PelnoVik.RS_ExcelReport.ICashService.CancelCashReservation
            Return MyBase.Channel.CancelCashReservation(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is ByRef despite its v_ prefix and round-trips like r_sErrMesg in
        ''' executeUpliftProcess. v_sDT is an untyped DataTable, so a typed reservation table from
        ''' ListCashReservationTrn, which derives from DataTable, can be passed as is.
        ''' </summary>
        Public Function CancelCashReservation(ByVal v_sDT As System.Data.DataTable, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_ExcelReport.CancelCashReservationRequest = New PelnoVik.RS_ExcelReport.CancelCashReservationRequest()
            inValue.v_sDT = v_sDT
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_ExcelReport.CancelCashReservationResponse = CType(Me,PelnoVik.RS_ExcelReport.ICashService).CancelCashReservation(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.CancelCashReservationResult
        End Function

    End Class

End Namespace
