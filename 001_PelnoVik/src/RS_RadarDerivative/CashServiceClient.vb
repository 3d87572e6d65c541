' Client proxy for the remote ICashService contract. It inherits ClientBase(Of ICashService),
' which owns the endpoint, the channel and its open, faulted and closed state, and it shows each
' service operation twice. The first member takes the operation's request message, is bound to the
' interface with Implements, and hands the message straight to MyBase.Channel. The second member
' takes plain arguments, copies them into a new request object, calls the first member through a
' cast of Me to ICashService, and returns the unwrapped result property. ByRef arguments go out in
' the request and are replaced from the matching reply field. Calls block until the reply arrives,
' and nothing here catches or retries a failure.
Imports System.ServiceModel

Namespace RS_RadarDerivative
''' <summary>
''' DebuggerStepThrough makes the debugger step over these members, so a breakpoint must sit in the
''' caller or on the service side. The class declares no fields of its own; the endpoint, binding
''' and channel all live in ClientBase. Once any call faults the channel, the instance stays Faulted
''' and every later call throws, so a new CashServiceClient has to be created.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CashServiceClient
    Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarDerivative.ICashService)
    Implements PelnoVik.RS_RadarDerivative.ICashService

    ''' <summary>
    ''' Reads the endpoint from the application configuration. ClientBase looks for the one client
    ''' endpoint whose contract is ICashService and throws InvalidOperationException when it finds
    ''' none or more than one. No channel is opened here; ClientBase opens it on the first operation
    ''' call if Open was not called before.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Picks one client endpoint by its name attribute in configuration. This is how a caller
    ''' chooses among several endpoints that share the ICashService contract; the binding and the
    ''' address both come from that named entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Keeps the binding and behaviours of the named configuration entry but replaces its address
    ''' with this URI string, so one entry can point at different hosts. The string is turned into
    ''' an EndpointAddress here, so a string that is not an absolute URI makes the constructor throw
    ''' before any call is made.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Works like the string overload but takes a ready EndpointAddress, which can also carry
    ''' endpoint identity and address headers that a bare URI string cannot express.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Configures the proxy entirely in code and reads no configuration entry. Timeouts, message
    ''' size limits and security settings are whatever the supplied Binding object holds.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' The interface operation GetCashHoldingByStockCode is implemented under this longer
    ''' class-side name. Code reaches it either by this name or through a variable typed as
    ''' ICashService. EditorBrowsable Advanced keeps it out of ordinary IntelliSense lists, so
    ''' callers normally see only the string-taking wrapper.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCashHoldingByStockCode
        ' MyBase.Channel is the ICashService channel that ClientBase creates and opens on first
        ' use. The request goes out as one message and this line waits until the reply is
        ' deserialized. Otherwise it throws, for example CommunicationException, TimeoutException
        ' or FaultException, and the exception reaches the caller unchanged.
        Return MyBase.Channel.GetCashHoldingByStockCode(request)
    End Function

    ''' <summary>
    ''' Wraps one stock code in a request message and returns the holding table from the reply. No
    ''' check on the code runs here, so Nothing or an empty string is copied into the request as it
    ''' is.
    ''' </summary>
    Public Function GetCashHoldingByStockCode(ByVal v_sStocCode As String) As DsProGenBo.v_LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeRequest = New PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeRequest()
        inValue.v_sStocCode = v_sStocCode
        ' The cast is needed because the interface operation lives under the prefixed name above.
        ' Calling through ICashService dispatches to the Implements member whatever its class-side
        ' name, so renaming that member does not break this line.
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCashHoldingByStockCodeResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCashHoldingByStockCode(inValue)
        ' Only the result property goes back to the caller; the reply object itself is never
        ' exposed.
        Return retVal.GetCashHoldingByStockCodeResult
    End Function

    ''' <summary>
    ''' Interface member for the fund-group lookup. It has the same shape as the stock-code pair
    ''' above, and both wrappers return the same v_LorvoVexPositionMstHstDataTable type, so a caller
    ''' can handle the two results with the same code.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetCashHoldingByFundGrpCode(ByVal request As PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeRequest) As PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCashHoldingByFundGrpCode
        ' This line sets no timeout of its own. The binding's SendTimeout limits how long this
        ' request-reply call waits before a TimeoutException ends it.
        Return MyBase.Channel.GetCashHoldingByFundGrpCode(request)
    End Function

    ''' <summary>
    ''' Keys the lookup on a fund group code instead of a stock code. The value goes into
    ''' v_sFundGrpCode unchanged, with no trimming or case change on this side.
    ''' </summary>
    Public Function GetCashHoldingByFundGrpCode(ByVal v_sFundGrpCode As String) As DsProGenBo.v_LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeRequest = New PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeRequest()
        inValue.v_sFundGrpCode = v_sFundGrpCode
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCashHoldingByFundGrpCodeResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCashHoldingByFundGrpCode(inValue)
        Return retVal.GetCashHoldingByFundGrpCodeResult
    End Function

    ''' <summary>
    ''' This interface member has the same name as the four-argument wrapper below. The two are
    ''' overloads, and VB chooses between them by argument type. Passing a
    ''' GetMissOutMaturedCshHoldingToGenerateMaturityRequest reaches this member; passing the four
    ''' plain values reaches the wrapper.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetMissOutMaturedCshHoldingToGenerateMaturity
        ' If an earlier call on this instance faulted the channel, this line throws
        ' CommunicationObjectFaultedException without sending anything. The proxy has to be
        ' replaced.
        Return MyBase.Channel.GetMissOutMaturedCshHoldingToGenerateMaturity(request)
    End Function

    ''' <summary>
    ''' Packs cycle, maturity date, fund and stock into one request. v_MaturityDate is a
    ''' non-nullable Date, so a caller who passes Nothing sends Date.MinValue (#1/1/0001#) rather
    ''' than an absent value. Nothing here rejects that.
    ''' </summary>
    Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityRequest = New PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityRequest()
        inValue.v_iCycle = v_iCycle
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_sFund = v_sFund
        inValue.v_sStock = v_sStock
        ' Through the interface the call lands on the request overload above. Overload resolution
        ' on Me would reach the same member, so here the cast only keeps the route the same as in
        ' the other wrappers.
        Dim retVal As PelnoVik.RS_RadarDerivative.GetMissOutMaturedCshHoldingToGenerateMaturityResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetMissOutMaturedCshHoldingToGenerateMaturity(inValue)
        Return retVal.GetMissOutMaturedCshHoldingToGenerateMaturityResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for ExecuteProposeDeal. A caller that holds a prepared
    ''' ExecuteProposeDealRequest can call this directly and read both the result and the returned
    ''' table from the reply object.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_ExecuteProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.ExecuteProposeDealRequest) As PelnoVik.RS_RadarDerivative.ExecuteProposeDealResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ExecuteProposeDeal
        ' Every operation on this instance shares the one channel ClientBase holds, so all of them
        ' use the same endpoint, binding and credentials.
        Return MyBase.Channel.ExecuteProposeDeal(request)
    End Function

    ''' <summary>
    ''' r_DTProposeTrn is ByRef and travels both ways. The table goes out in the request, and after
    ''' the reply the caller's variable is rebound to the table the reply carries, which need not be
    ''' the object passed in. Code that kept another reference to the original table should read the
    ''' variable again.
    ''' </summary>
    Public Function ExecuteProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ExecuteProposeDealRequest = New PelnoVik.RS_RadarDerivative.ExecuteProposeDealRequest()
        inValue.r_DTProposeTrn = r_DTProposeTrn
        Dim retVal As PelnoVik.RS_RadarDerivative.ExecuteProposeDealResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ExecuteProposeDeal(inValue)
        ' This rebinding runs only when the call returns normally. If the call throws, the
        ' caller's variable still points at the table it passed.
        r_DTProposeTrn = retVal.r_DTProposeTrn
        ' The table is rebound before the Boolean is read, so even a False result replaces the
        ' caller's table.
        Return retVal.ExecuteProposeDealResult
    End Function

    ''' <summary>
    ''' Overload of the long wrapper below. Passing a prepared executeUpliftProcessRequest lets a
    ''' caller set fields by name on the request instead of through the positional list.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function executeUpliftProcess(ByVal request As PelnoVik.RS_RadarDerivative.executeUpliftProcessRequest) As PelnoVik.RS_RadarDerivative.executeUpliftProcessResponse Implements PelnoVik.RS_RadarDerivative.ICashService.executeUpliftProcess
        ' This is the whole of the interface member: the request is neither validated nor changed
        ' on its way to the channel.
        Return MyBase.Channel.executeUpliftProcess(request)
    End Function

    ''' <summary>
    ''' Takes 32 positional arguments, and many neighbours share a type: Doubles such as v_dbCostFC
    ''' and v_dbCostSC, or Dates such as v_dtAccDate, v_dtTradeDate and v_dtMaturityDate. A swapped
    ''' pair compiles without error, and named arguments such as v_dbCostFC:=x keep them apart. The
    ''' wrapper computes nothing from its inputs; each one is copied to the request field of the
    ''' same name.
    ''' </summary>
    Public Function executeUpliftProcess(ByVal v_sTrnCode As String, ByVal v_sUpliftCshID As String, ByVal v_sStockCode As String, ByVal v_dbRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_iCycle As Integer, ByVal v_sFundcode As String, ByVal VarsCustodian As String, ByVal v_sSourceBankAccNo As String, ByVal v_sSettCcy As String, ByVal v_dbCostFC As Double, ByVal v_dbCostSC As Double, ByVal v_dbGrossProceed As Double, ByVal v_dbExchRateSF As Double, ByVal v_dbNetProceed As Double, ByVal v_dbMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dbIntReceive As Double, ByVal v_sTransfer As Boolean, ByVal v_sFundCodeTransfer As String, ByVal v_sCPCodeTransfer As String, ByVal v_sSourceBankAccNoTransfer As String, ByVal v_dtAccDateTransfer As Date, ByVal v_sTrnIDCapital As String, ByVal v_sKeyInBy As String, ByVal v_dtDealerKeyInDate As Date, ByRef r_sErrMesg As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.executeUpliftProcessRequest = New PelnoVik.RS_RadarDerivative.executeUpliftProcessRequest()
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_sUpliftCshID = v_sUpliftCshID
        inValue.v_sStockCode = v_sStockCode
        inValue.v_dbRate = v_dbRate
        inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
        inValue.v_bManAccDate = v_bManAccDate
        ' v_dtAccDate is copied whatever v_bManAccDate holds; the wrapper does not choose between
        ' them.
        inValue.v_dtAccDate = v_dtAccDate
        inValue.v_dtTradeDate = v_dtTradeDate
        inValue.v_dtMaturityDate = v_dtMaturityDate
        inValue.v_sCPCode = v_sCPCode
        inValue.v_iCycle = v_iCycle
        inValue.v_sFundcode = v_sFundcode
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
        ' v_sTransfer is a Boolean. The transfer fields that follow are copied whether it is True
        ' or False, so callers supply values for them in both cases.
        inValue.v_sTransfer = v_sTransfer
        inValue.v_sFundCodeTransfer = v_sFundCodeTransfer
        inValue.v_sCPCodeTransfer = v_sCPCodeTransfer
        inValue.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
        inValue.v_dtAccDateTransfer = v_dtAccDateTransfer
        inValue.v_sTrnIDCapital = v_sTrnIDCapital
        inValue.v_sKeyInBy = v_sKeyInBy
        inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
        ' The outgoing error text is sent with the request as well, so whatever the variable held
        ' before the call travels to the service.
        inValue.r_sErrMesg = r_sErrMesg
        ' All the argument copying above finishes before this single call, so the service receives
        ' every field in one message.
        Dim retVal As PelnoVik.RS_RadarDerivative.executeUpliftProcessResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).executeUpliftProcess(inValue)
        ' After a normal return, the caller's r_sErrMesg is overwritten with the reply's value.
        ' This replaces what was there even when the reply carries Nothing, so the caller reads it
        ' together with the Boolean below.
        r_sErrMesg = retVal.r_sErrMesg
        Return retVal.executeUpliftProcessResult
    End Function

    ''' <summary>
    ''' Same-named overload for executeQuickCashAdjustment. VB picks it only when the argument is an
    ''' executeQuickCashAdjustmentRequest.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentRequest) As PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentResponse Implements PelnoVik.RS_RadarDerivative.ICashService.executeQuickCashAdjustment
        ' Like every interface member here, this does a single send and has no fallback endpoint.
        Return MyBase.Channel.executeQuickCashAdjustment(request)
    End Function

    ''' <summary>
    ''' Takes a master ID, a rate and two dates. r_sErrMesg makes the same round trip as in
    ''' executeUpliftProcess. Neither Date can be Nothing, so an unset value reaches the service as
    ''' Date.MinValue.
    ''' </summary>
    Public Function executeQuickCashAdjustment(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByRef r_sErrMesg As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentRequest = New PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentRequest()
        inValue.v_sqMasterID = v_sqMasterID
        inValue.v_dbRate = v_dbRate
        inValue.v_dtAccDate = v_dtAccDate
        inValue.v_dtMaturityDate = v_dtMaturityDate
        ' The caller's current message text is part of the outgoing request.
        inValue.r_sErrMesg = r_sErrMesg
        Dim retVal As PelnoVik.RS_RadarDerivative.executeQuickCashAdjustmentResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).executeQuickCashAdjustment(inValue)
        ' Assigned before the result is returned, so the caller sees the reply's message even when
        ' the Boolean is True.
        r_sErrMesg = retVal.r_sErrMesg
        Return retVal.executeQuickCashAdjustmentResult
    End Function

    ''' <summary>
    ''' A caller can build a GetCashFlowTrnByBizDateNStockCurrRequest once and pass it here several
    ''' times. For example, it can repeat the same query for another cycle by changing only v_iCycle
    ''' on the request between calls.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCashFlowTrnByBizDateNStockCurr
        ' The returned reply message still wraps the table in
        ' GetCashFlowTrnByBizDateNStockCurrResult, so a direct caller unwraps it the same way the
        ' wrapper does.
        Return MyBase.Channel.GetCashFlowTrnByBizDateNStockCurr(request)
    End Function

    ''' <summary>
    ''' Sends stock currency, business date, cycle, fund code and company ID, and returns
    ''' DsProCshBo.aaDORDAVIOCashFlowTrnDataTable. v_iCycle is a plain Integer, so 0 or a negative
    ''' value goes out unchanged.
    ''' </summary>
    Public Function GetCashFlowTrnByBizDateNStockCurr(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrRequest = New PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrRequest()
        inValue.v_sStockCurr = v_sStockCurr
        inValue.v_dtBizDate = v_dtBizDate
        inValue.v_iCycle = v_iCycle
        ' sFundCode goes into the request field of the same name, just as the v_-named values go
        ' into theirs.
        inValue.sFundCode = sFundCode
        inValue.v_sCurrentCompanyID = v_sCurrentCompanyID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCashFlowTrnByBizDateNStockCurrResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCashFlowTrnByBizDateNStockCurr(inValue)
        Return retVal.GetCashFlowTrnByBizDateNStockCurrResult
    End Function

    ''' <summary>
    ''' Same-named overload for UpdateCashFlowTrn. Its request form takes the ID and leg as fields,
    ''' while the wrapper takes them as arguments.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnResponse Implements PelnoVik.RS_RadarDerivative.ICashService.UpdateCashFlowTrn
        Return MyBase.Channel.UpdateCashFlowTrn(request)
    End Function

    ''' <summary>
    ''' Sends a cash ID and a settlement leg number as given. v_iSettlementLeg has no range check
    ''' here, so a leg of 0 or a negative number reaches the service unchanged. The Boolean is the
    ''' reply's result.
    ''' </summary>
    Public Function UpdateCashFlowTrn(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnRequest = New PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnRequest()
        inValue.v_sCshID = v_sCshID
        inValue.v_iSettlementLeg = v_iSettlementLeg
        Dim retVal As PelnoVik.RS_RadarDerivative.UpdateCashFlowTrnResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).UpdateCashFlowTrn(inValue)
        Return retVal.UpdateCashFlowTrnResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetFoCshBankDetail.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshBankDetailRequest) As PelnoVik.RS_RadarDerivative.GetFoCshBankDetailResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetFoCshBankDetail
        Return MyBase.Channel.GetFoCshBankDetail(request)
    End Function

    ''' <summary>
    ''' Reads bank detail rows for one fund and one currency. The returned _FoCshBankDetailDataTable
    ''' is the same type that SaveFundBankDetail and SaveCapTrn take ByRef, so a table fetched here
    ''' can be edited and passed to either of them.
    ''' </summary>
    Public Function GetFoCshBankDetail(ByVal v_sFundCode As String, ByVal v_sCurrency As String) As DsProCshFo._FoCshBankDetailDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCshBankDetailRequest = New PelnoVik.RS_RadarDerivative.GetFoCshBankDetailRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sCurrency = v_sCurrency
        Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCshBankDetailResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetFoCshBankDetail(inValue)
        Return retVal.GetFoCshBankDetailResult
    End Function

    ''' <summary>
    ''' Same-named overload for SaveFundBankDetail. A direct caller reads both the Boolean and the
    ''' returned table from the reply object.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function SaveFundBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.SaveFundBankDetailRequest) As PelnoVik.RS_RadarDerivative.SaveFundBankDetailResponse Implements PelnoVik.RS_RadarDerivative.ICashService.SaveFundBankDetail
        Return MyBase.Channel.SaveFundBankDetail(request)
    End Function

    ''' <summary>
    ''' The table goes out together with the fund and currency codes. Afterwards, r_DTFundBankTrn is
    ''' rebound to the reply's table in the same way as in ExecuteProposeDeal, so any change the
    ''' service sends back is visible only through the rebound variable.
    ''' </summary>
    Public Function SaveFundBankDetail(ByRef r_DTFundBankTrn As DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.SaveFundBankDetailRequest = New PelnoVik.RS_RadarDerivative.SaveFundBankDetailRequest()
        inValue.r_DTFundBankTrn = r_DTFundBankTrn
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sCurrencyCode = v_sCurrencyCode
        Dim retVal As PelnoVik.RS_RadarDerivative.SaveFundBankDetailResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).SaveFundBankDetail(inValue)
        ' The rebinding comes before the Boolean is returned, so even a False result leaves the
        ' caller holding the reply's table.
        r_DTFundBankTrn = retVal.r_DTFundBankTrn
        Return retVal.SaveFundBankDetailResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for SaveCapTrn.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_SaveCapTrn(ByVal request As PelnoVik.RS_RadarDerivative.SaveCapTrnRequest) As PelnoVik.RS_RadarDerivative.SaveCapTrnResponse Implements PelnoVik.RS_RadarDerivative.ICashService.SaveCapTrn
        Return MyBase.Channel.SaveCapTrn(request)
    End Function

    ''' <summary>
    ''' Sends only the table, typed as the same _FoCshBankDetailDataTable that SaveFundBankDetail
    ''' uses, and rebinds r_DTCAPTrn from the reply. No fund or currency code travels with it, so
    ''' the rows are the only data this request carries.
    ''' </summary>
    Public Function SaveCapTrn(ByRef r_DTCAPTrn As DsProCshFo._FoCshBankDetailDataTable) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.SaveCapTrnRequest = New PelnoVik.RS_RadarDerivative.SaveCapTrnRequest()
        inValue.r_DTCAPTrn = r_DTCAPTrn
        Dim retVal As PelnoVik.RS_RadarDerivative.SaveCapTrnResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).SaveCapTrn(inValue)
        ' If the call throws, this line is skipped and the caller keeps the table it passed.
        r_DTCAPTrn = retVal.r_DTCAPTrn
        Return retVal.SaveCapTrnResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for the reservation lookup by ID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCshReserveTrnByReserveID
        Return MyBase.Channel.GetCshReserveTrnByReserveID(request)
    End Function

    ''' <summary>
    ''' Looks up reservation rows by one reserve ID. The returned table type is the one that
    ''' UpdateCshReserveTrn and AddBatchCashReservation accept and ListCashReservationTrn returns,
    ''' so rows read here can be passed back to those calls.
    ''' </summary>
    Public Function GetCshReserveTrnByReserveID(ByVal v_sReserveID As String) As DsProCshBo.LorvoVexCashReservationTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDRequest = New PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDRequest()
        inValue.v_sReserveID = v_sReserveID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCshReserveTrnByReserveIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCshReserveTrnByReserveID(inValue)
        Return retVal.GetCshReserveTrnByReserveIDResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for UpdateCshReserveTrn. Unlike the Sub wrapper, it hands the reply
    ''' message back to its caller.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_UpdateCshReserveTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnResponse Implements PelnoVik.RS_RadarDerivative.ICashService.UpdateCshReserveTrn
        Return MyBase.Channel.UpdateCshReserveTrn(request)
    End Function

    ''' <summary>
    ''' This is a Sub, so the caller gets no Boolean and no table back. The interface member returns
    ''' a reply message, which makes the operation request-reply: the Sub still blocks until the
    ''' reply arrives, and a fault from the service is thrown here.
    ''' </summary>
    Public Sub UpdateCshReserveTrn(ByVal v_DT As DsProCshBo.LorvoVexCashReservationTrnDataTable)
        Dim inValue As PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnRequest = New PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnRequest()
        inValue.v_DT = v_DT
        ' v_DT is ByVal, so unlike the Save methods the caller's table is never rebound from the
        ' reply.
        Dim retVal As PelnoVik.RS_RadarDerivative.UpdateCshReserveTrnResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).UpdateCshReserveTrn(inValue)
    End Sub

    ''' <summary>
    ''' Same-named overload for UpdateMasterRatioFlagForProposeDeal.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealResponse Implements PelnoVik.RS_RadarDerivative.ICashService.UpdateMasterRatioFlagForProposeDeal
        Return MyBase.Channel.UpdateMasterRatioFlagForProposeDeal(request)
    End Function

    ''' <summary>
    ''' A Sub taking a master ID and an Integer ratio. Like UpdateCshReserveTrn it waits for the
    ''' reply and returns nothing, so the only sign of failure on this side is an exception.
    ''' </summary>
    Public Sub UpdateMasterRatioFlagForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
        Dim inValue As PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealRequest = New PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealRequest()
        inValue.v_sMasterID = v_sMasterID
        inValue.v_iRatio = v_iRatio
        Dim retVal As PelnoVik.RS_RadarDerivative.UpdateMasterRatioFlagForProposeDealResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).UpdateMasterRatioFlagForProposeDeal(inValue)
    End Sub

    ''' <summary>
    ''' Same-named overload for DownloadMaturity. A request object lets a caller set its eight
    ''' fields by name.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadMaturity(ByVal request As PelnoVik.RS_RadarDerivative.DownloadMaturityRequest) As PelnoVik.RS_RadarDerivative.DownloadMaturityResponse Implements PelnoVik.RS_RadarDerivative.ICashService.DownloadMaturity
        ' The channel call carries the request exactly as the wrapper filled it.
        Return MyBase.Channel.DownloadMaturity(request)
    End Function

    ''' <summary>
    ''' Eight positional values go into the request: five Strings and three Dates. v_MaturityDate,
    ''' v_dtBizDate and v_dtHistoryDate share the Date type, so passing them out of order compiles
    ''' and is sent as given.
    ''' </summary>
    Public Function DownloadMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String) As DsProCshBo.pBoCshDownloadMaturityDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.DownloadMaturityRequest = New PelnoVik.RS_RadarDerivative.DownloadMaturityRequest()
        inValue.v_CompanyID = v_CompanyID
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_dtBizDate = v_dtBizDate
        inValue.v_dtHistoryDate = v_dtHistoryDate
        inValue.v_CPCode = v_CPCode
        inValue.v_Fund = v_Fund
        inValue.v_Trustee = v_Trustee
        inValue.v_sUser = v_sUser
        Dim retVal As PelnoVik.RS_RadarDerivative.DownloadMaturityResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).DownloadMaturity(inValue)
        Return retVal.DownloadMaturityResult
    End Function

    ''' <summary>
    ''' Same-named overload for DownloadMaturityProposeDeal.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealRequest) As PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealResponse Implements PelnoVik.RS_RadarDerivative.ICashService.DownloadMaturityProposeDeal
        Return MyBase.Channel.DownloadMaturityProposeDeal(request)
    End Function

    ''' <summary>
    ''' Narrower than DownloadMaturity. Only company, maturity date and currency code are sent, and
    ''' the reply comes back as a DsProGenBo table rather than a DsProCshBo one.
    ''' </summary>
    Public Function DownloadMaturityProposeDeal(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String) As DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealRequest = New PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealRequest()
        inValue.v_CompanyID = v_CompanyID
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_CurrencyCode = v_CurrencyCode
        Dim retVal As PelnoVik.RS_RadarDerivative.DownloadMaturityProposeDealResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).DownloadMaturityProposeDeal(inValue)
        Return retVal.DownloadMaturityProposeDealResult
    End Function

    ''' <summary>
    ''' Same-named overload for DownloadOmnibusMaturity.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityRequest) As PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityResponse Implements PelnoVik.RS_RadarDerivative.ICashService.DownloadOmnibusMaturity
        Return MyBase.Channel.DownloadOmnibusMaturity(request)
    End Function

    ''' <summary>
    ''' Takes the same v_CompanyID, v_MaturityDate, v_CPCode and v_Fund as DownloadMaturity but none
    ''' of its other four values. It returns the pBoCshDownloadOmnibusMaturityDataTable type.
    ''' </summary>
    Public Function DownloadOmnibusMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String) As DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityRequest = New PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityRequest()
        inValue.v_CompanyID = v_CompanyID
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_CPCode = v_CPCode
        inValue.v_Fund = v_Fund
        Dim retVal As PelnoVik.RS_RadarDerivative.DownloadOmnibusMaturityResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).DownloadOmnibusMaturity(inValue)
        Return retVal.DownloadOmnibusMaturityResult
    End Function

    ''' <summary>
    ''' Same-named overload for DownloadAllSettledMaturity.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityRequest) As PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityResponse Implements PelnoVik.RS_RadarDerivative.ICashService.DownloadAllSettledMaturity
        Return MyBase.Channel.DownloadAllSettledMaturity(request)
    End Function

    ''' <summary>
    ''' The parameter names here carry type prefixes such as v_sCompanyID and v_dtMaturityDate,
    ''' while the other Download methods use bare names. The request receives them the same way, and
    ''' a fund string and a user string go alongside.
    ''' </summary>
    Public Function DownloadAllSettledMaturity(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String) As DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityRequest = New PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityRequest()
        inValue.v_sCompanyID = v_sCompanyID
        inValue.v_dtMaturityDate = v_dtMaturityDate
        inValue.v_sFund = v_sFund
        inValue.v_sUser = v_sUser
        Dim retVal As PelnoVik.RS_RadarDerivative.DownloadAllSettledMaturityResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).DownloadAllSettledMaturity(inValue)
        Return retVal.DownloadAllSettledMaturityResult
    End Function

    ''' <summary>
    ''' Even this parameterless operation has a request type, because every operation in the
    ''' contract takes a message class. A caller holding an ICashService passes a new
    ''' GetAllFoCashRequest.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetAllFoCash(ByVal request As PelnoVik.RS_RadarDerivative.GetAllFoCashRequest) As PelnoVik.RS_RadarDerivative.GetAllFoCashResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetAllFoCash
        Return MyBase.Channel.GetAllFoCash(request)
    End Function

    ''' <summary>
    ''' Takes no arguments, so the request carries no values. Nothing is cached in this class, so
    ''' each call costs one full round trip to the service.
    ''' </summary>
    Public Function GetAllFoCash() As DsProCshFo.sp_GetPlacementandProposeDealDataTable
        ' The request object is created only to satisfy the message-based interface signature.
        Dim inValue As PelnoVik.RS_RadarDerivative.GetAllFoCashRequest = New PelnoVik.RS_RadarDerivative.GetAllFoCashRequest()
        Dim retVal As PelnoVik.RS_RadarDerivative.GetAllFoCashResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetAllFoCash(inValue)
        Return retVal.GetAllFoCashResult
    End Function

    ''' <summary>
    ''' Same-named overload for DownloadPlacement.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DownloadPlacement(ByVal request As PelnoVik.RS_RadarDerivative.DownloadPlacementRequest) As PelnoVik.RS_RadarDerivative.DownloadPlacementResponse Implements PelnoVik.RS_RadarDerivative.ICashService.DownloadPlacement
        Return MyBase.Channel.DownloadPlacement(request)
    End Function

    ''' <summary>
    ''' v_OmnibusFlag is an Integer, not a Boolean, so any value passes through to the service
    ''' unchanged, not just 0 and 1. The other six values are copied into request fields of the same
    ''' name.
    ''' </summary>
    Public Function DownloadPlacement(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String) As DsProCshFo.FoCshPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.DownloadPlacementRequest = New PelnoVik.RS_RadarDerivative.DownloadPlacementRequest()
        inValue.v_CompanyID = v_CompanyID
        inValue.v_PlaceDate = v_PlaceDate
        inValue.v_CPCode = v_CPCode
        inValue.v_Fund = v_Fund
        ' Copied as is; no mapping to a Boolean happens on this side.
        inValue.v_OmnibusFlag = v_OmnibusFlag
        inValue.v_sCurrency = v_sCurrency
        inValue.v_sUser = v_sUser
        Dim retVal As PelnoVik.RS_RadarDerivative.DownloadPlacementResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).DownloadPlacement(inValue)
        Return retVal.DownloadPlacementResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for DeleteFoCshPositionTrnByID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.DeleteFoCshPositionTrnByID
        Return MyBase.Channel.DeleteFoCshPositionTrnByID(request)
    End Function

    ''' <summary>
    ''' Sends one cash transaction ID and returns the reply's Boolean.
    ''' CancelTradeFoCshPositionTrnByID below takes the same ID plus the key-in user and time.
    ''' </summary>
    Public Function DeleteFoCshPositionTrnByID(ByVal v_CashTrnID As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDRequest = New PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDRequest()
        inValue.v_CashTrnID = v_CashTrnID
        Dim retVal As PelnoVik.RS_RadarDerivative.DeleteFoCshPositionTrnByIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).DeleteFoCshPositionTrnByID(inValue)
        Return retVal.DeleteFoCshPositionTrnByIDResult
    End Function

    ''' <summary>
    ''' Same-named overload for CancelTradeFoCshPositionTrnByID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.CancelTradeFoCshPositionTrnByID
        Return MyBase.Channel.CancelTradeFoCshPositionTrnByID(request)
    End Function

    ''' <summary>
    ''' Sends the ID together with the key-in user and time.
    ''' </summary>
    Public Function CancelTradeFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDRequest = New PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDRequest()
        inValue.v_CashTrnID = v_CashTrnID
        inValue.v_sKeyInBy = v_sKeyInBy
        ' This class never reads the clock; the time sent is whatever the caller supplies.
        inValue.v_dtkeyintime = v_dtkeyintime
        Dim retVal As PelnoVik.RS_RadarDerivative.CancelTradeFoCshPositionTrnByIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).CancelTradeFoCshPositionTrnByID(inValue)
        Return retVal.CancelTradeFoCshPositionTrnByIDResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for EditPlacement.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_EditPlacement(ByVal request As PelnoVik.RS_RadarDerivative.EditPlacementRequest) As PelnoVik.RS_RadarDerivative.EditPlacementResponse Implements PelnoVik.RS_RadarDerivative.ICashService.EditPlacement
        Return MyBase.Channel.EditPlacement(request)
    End Function

    ''' <summary>
    ''' The placement table goes out ByVal and is the same FoCshPositionTrnDataTable type that
    ''' DownloadPlacement returns, so rows downloaded there can be edited and sent here. The
    ''' caller's table is not rebound from the reply.
    ''' </summary>
    Public Function EditPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.EditPlacementRequest = New PelnoVik.RS_RadarDerivative.EditPlacementRequest()
        inValue.DT = DT
        Dim retVal As PelnoVik.RS_RadarDerivative.EditPlacementResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).EditPlacement(inValue)
        Return retVal.EditPlacementResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetOmnibusGroupingList.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListRequest) As PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetOmnibusGroupingList
        Return MyBase.Channel.GetOmnibusGroupingList(request)
    End Function

    ''' <summary>
    ''' v_MaturityDate is a Nullable Date, so unlike most methods here Nothing is a distinct value.
    ''' Passing Nothing leaves the request field without a value (HasValue False), while passing
    ''' #1/1/0001# sets it to that date.
    ''' </summary>
    Public Function GetOmnibusGroupingList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String) As DsProCshBo.pBoCshOmnibusGroupSelectDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListRequest = New PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListRequest()
        inValue.v_CompanyID = v_CompanyID
        ' The Nullable value is assigned as it is, with no default substituted.
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_Custodian = v_Custodian
        Dim retVal As PelnoVik.RS_RadarDerivative.GetOmnibusGroupingListResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetOmnibusGroupingList(inValue)
        Return retVal.GetOmnibusGroupingListResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetOmnibusFundsList.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_RadarDerivative.GetOmnibusFundsListRequest) As PelnoVik.RS_RadarDerivative.GetOmnibusFundsListResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetOmnibusFundsList
        Return MyBase.Channel.GetOmnibusFundsList(request)
    End Function

    ''' <summary>
    ''' Takes the same three inputs as GetOmnibusGroupingList, including the Nullable maturity date,
    ''' but returns the pBoCshOmnibusFundsSelect table. A screen that shows both can reuse one set
    ''' of arguments for the two calls.
    ''' </summary>
    Public Function GetOmnibusFundsList(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date?, ByVal v_Custodian As String) As DsProCshBo.pBoCshOmnibusFundsSelectDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetOmnibusFundsListRequest = New PelnoVik.RS_RadarDerivative.GetOmnibusFundsListRequest()
        inValue.v_CompanyID = v_CompanyID
        inValue.v_MaturityDate = v_MaturityDate
        inValue.v_Custodian = v_Custodian
        Dim retVal As PelnoVik.RS_RadarDerivative.GetOmnibusFundsListResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetOmnibusFundsList(inValue)
        Return retVal.GetOmnibusFundsListResult
    End Function

    ''' <summary>
    ''' Same-named overload for ReverseCashMultipleEvent.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventRequest) As PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseCashMultipleEvent
        Return MyBase.Channel.ReverseCashMultipleEvent(request)
    End Function

    ''' <summary>
    ''' Two Booleans follow the placement transaction ID: v_bBackAccDatePlace, then
    ''' v_bBackAccDateMature. A positional call that swaps them still compiles, so named arguments
    ''' keep them apart.
    ''' </summary>
    Public Function ReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventRequest = New PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventRequest()
        inValue.v_sTranIDPlacement = v_sTranIDPlacement
        inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
        inValue.v_bBackAccDateMature = v_bBackAccDateMature
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseCashMultipleEventResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseCashMultipleEvent(inValue)
        Return retVal.ReverseCashMultipleEventResult
    End Function

    ''' <summary>
    ''' Same-named overload for BatchPlacementReversal.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function BatchPlacementReversal(ByVal request As PelnoVik.RS_RadarDerivative.BatchPlacementReversalRequest) As PelnoVik.RS_RadarDerivative.BatchPlacementReversalResponse Implements PelnoVik.RS_RadarDerivative.ICashService.BatchPlacementReversal
        Return MyBase.Channel.BatchPlacementReversal(request)
    End Function

    ''' <summary>
    ''' Takes an untyped System.Data.DataTable, so no column schema is checked on this side, and a
    ''' table with other columns still goes out. One v_bBackDate flag travels with the whole table,
    ''' not one per row.
    ''' </summary>
    Public Function BatchPlacementReversal(ByVal v_sDT As System.Data.DataTable, ByVal v_bBackDate As Boolean) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.BatchPlacementReversalRequest = New PelnoVik.RS_RadarDerivative.BatchPlacementReversalRequest()
        inValue.v_sDT = v_sDT
        inValue.v_bBackDate = v_bBackDate
        Dim retVal As PelnoVik.RS_RadarDerivative.BatchPlacementReversalResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).BatchPlacementReversal(inValue)
        Return retVal.BatchPlacementReversalResult
    End Function

    ''' <summary>
    ''' Same-named overload for AddCashReservation.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function AddCashReservation(ByVal request As PelnoVik.RS_RadarDerivative.AddCashReservationRequest) As PelnoVik.RS_RadarDerivative.AddCashReservationResponse Implements PelnoVik.RS_RadarDerivative.ICashService.AddCashReservation
        Return MyBase.Channel.AddCashReservation(request)
    End Function

    ''' <summary>
    ''' Eight scalar values describe one reservation. The start and end dates are not compared here,
    ''' so an end date before the start date is still sent.
    ''' </summary>
    Public Function AddCashReservation(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.AddCashReservationRequest = New PelnoVik.RS_RadarDerivative.AddCashReservationRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sCurr = v_sCurr
        inValue.v_dtReserveStartDate = v_dtReserveStartDate
        inValue.v_dtReserveEndDate = v_dtReserveEndDate
        inValue.v_sRemarks = v_sRemarks
        inValue.v_dbAmount = v_dbAmount
        ' v_sUpdateMode and v_sReserveID are plain Strings copied untouched, so this wrapper
        ' passes any mode string through.
        inValue.v_sUpdateMode = v_sUpdateMode
        inValue.v_sReserveID = v_sReserveID
        Dim retVal As PelnoVik.RS_RadarDerivative.AddCashReservationResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).AddCashReservation(inValue)
        Return retVal.AddCashReservationResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for AddBatchCashReservation.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_AddBatchCashReservation(ByVal request As PelnoVik.RS_RadarDerivative.AddBatchCashReservationRequest) As PelnoVik.RS_RadarDerivative.AddBatchCashReservationResponse Implements PelnoVik.RS_RadarDerivative.ICashService.AddBatchCashReservation
        Return MyBase.Channel.AddBatchCashReservation(request)
    End Function

    ''' <summary>
    ''' Batch form of AddCashReservation: the reservation rows travel as one typed table instead of
    ''' as scalars. A single Boolean comes back for the whole call, not one per row.
    ''' </summary>
    Public Function AddBatchCashReservation(ByVal DTCashReserve As DsProCshBo.LorvoVexCashReservationTrnDataTable) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.AddBatchCashReservationRequest = New PelnoVik.RS_RadarDerivative.AddBatchCashReservationRequest()
        inValue.DTCashReserve = DTCashReserve
        Dim retVal As PelnoVik.RS_RadarDerivative.AddBatchCashReservationResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).AddBatchCashReservation(inValue)
        Return retVal.AddBatchCashReservationResult
    End Function

    ''' <summary>
    ''' Same-named overload for ListCashReservationTrn.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ListCashReservationTrn(ByVal request As PelnoVik.RS_RadarDerivative.ListCashReservationTrnRequest) As PelnoVik.RS_RadarDerivative.ListCashReservationTrnResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ListCashReservationTrn
        Return MyBase.Channel.ListCashReservationTrn(request)
    End Function

    ''' <summary>
    ''' Lists reservation rows for a fund and a single date. The returned table type is the one
    ''' UpdateCshReserveTrn accepts.
    ''' </summary>
    Public Function ListCashReservationTrn(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date) As DsProCshBo.LorvoVexCashReservationTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.ListCashReservationTrnRequest = New PelnoVik.RS_RadarDerivative.ListCashReservationTrnRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_dtReserveDate = v_dtReserveDate
        Dim retVal As PelnoVik.RS_RadarDerivative.ListCashReservationTrnResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ListCashReservationTrn(inValue)
        Return retVal.ListCashReservationTrnResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetBankCharges.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetBankCharges(ByVal request As PelnoVik.RS_RadarDerivative.GetBankChargesRequest) As PelnoVik.RS_RadarDerivative.GetBankChargesResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetBankCharges
        Return MyBase.Channel.GetBankCharges(request)
    End Function

    ''' <summary>
    ''' Takes six inputs, including two neighbouring Doubles, v_dDFBankCharges and v_dMaxAmount. The
    ''' result is a sp_CalcBankChargesDataTable, which is the type UploadBankChargestoMJ takes as
    ''' its first argument.
    ''' </summary>
    Public Function GetBankCharges(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String) As DsProCshBo.sp_CalcBankChargesDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetBankChargesRequest = New PelnoVik.RS_RadarDerivative.GetBankChargesRequest()
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_dtSettleDate = v_dtSettleDate
        inValue.v_sGlobalCurr = v_sGlobalCurr
        inValue.v_dDFBankCharges = v_dDFBankCharges
        inValue.v_dMaxAmount = v_dMaxAmount
        inValue.v_sCO_ID = v_sCO_ID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetBankChargesResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetBankCharges(inValue)
        Return retVal.GetBankChargesResult
    End Function

    ''' <summary>
    ''' Same-named overload for UploadBankChargestoMJ.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_RadarDerivative.UploadBankChargestoMJRequest) As PelnoVik.RS_RadarDerivative.UploadBankChargestoMJResponse Implements PelnoVik.RS_RadarDerivative.ICashService.UploadBankChargestoMJ
        Return MyBase.Channel.UploadBankChargestoMJ(request)
    End Function

    ''' <summary>
    ''' Takes the sp_CalcBankChargesDataTable that GetBankCharges returns, plus settle date, company
    ''' ID, global currency and transaction code, four values that GetBankCharges also receives. The
    ''' table is ByVal and is not rebound from the reply.
    ''' </summary>
    Public Function UploadBankChargestoMJ(ByVal v_DT As DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.UploadBankChargestoMJRequest = New PelnoVik.RS_RadarDerivative.UploadBankChargestoMJRequest()
        inValue.v_DT = v_DT
        inValue.v_dtSettleDate = v_dtSettleDate
        inValue.v_sCompanyID = v_sCompanyID
        inValue.v_sGlobalCurr = v_sGlobalCurr
        inValue.v_sTrnCode = v_sTrnCode
        Dim retVal As PelnoVik.RS_RadarDerivative.UploadBankChargestoMJResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).UploadBankChargestoMJ(inValue)
        Return retVal.UploadBankChargestoMJResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetCashCurrentHoldingByFundNTradeDate.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCashCurrentHoldingByFundNTradeDate
        Return MyBase.Channel.GetCashCurrentHoldingByFundNTradeDate(request)
    End Function

    ''' <summary>
    ''' A fund code and trade date go in and a DsProGenBo holding table comes out. The same
    ''' fund-and-date pair drives GetFRXTrnListing, which returns a transaction table instead.
    ''' </summary>
    Public Function GetCashCurrentHoldingByFundNTradeDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateRequest = New PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_dtTradeDate = v_dtTradeDate
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCashCurrentHoldingByFundNTradeDateResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCashCurrentHoldingByFundNTradeDate(inValue)
        Return retVal.GetCashCurrentHoldingByFundNTradeDateResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetFRXTrnListing.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetFRXTrnListing(ByVal request As PelnoVik.RS_RadarDerivative.GetFRXTrnListingRequest) As PelnoVik.RS_RadarDerivative.GetFRXTrnListingResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetFRXTrnListing
        Return MyBase.Channel.GetFRXTrnListing(request)
    End Function

    ''' <summary>
    ''' Returns DsProGenBo.LorvoVexPositionTrnDataTable. GetMarginByEditqEventTrxID and
    ''' GetTransactionbyqEventTrxID return DsProCshBo.LorvoVexPositionTrnDataTable, a different type
    ''' with the same table name, so a variable typed for one cannot hold the other.
    ''' </summary>
    Public Function GetFRXTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetFRXTrnListingRequest = New PelnoVik.RS_RadarDerivative.GetFRXTrnListingRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_dtTradeDate = v_dtTradeDate
        Dim retVal As PelnoVik.RS_RadarDerivative.GetFRXTrnListingResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetFRXTrnListing(inValue)
        Return retVal.GetFRXTrnListingResult
    End Function

    ''' <summary>
    ''' Same-named overload for ReverseFRXEvent.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ReverseFRXEvent(ByVal request As PelnoVik.RS_RadarDerivative.ReverseFRXEventRequest) As PelnoVik.RS_RadarDerivative.ReverseFRXEventResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseFRXEvent
        Return MyBase.Channel.ReverseFRXEvent(request)
    End Function

    ''' <summary>
    ''' Sends an untyped DataTable with two Dates, v_dtRevAccDate then v_dtRevDate. Both have the
    ''' same type, so only the parameter names guard their order.
    ''' </summary>
    Public Function ReverseFRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseFRXEventRequest = New PelnoVik.RS_RadarDerivative.ReverseFRXEventRequest()
        inValue.v_DT = v_DT
        inValue.v_dtRevAccDate = v_dtRevAccDate
        inValue.v_dtRevDate = v_dtRevDate
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseFRXEventResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseFRXEvent(inValue)
        Return retVal.ReverseFRXEventResult
    End Function

    ''' <summary>
    ''' Same-named overload for ReverseReverseRepoRecord.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordRequest) As PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseReverseRepoRecord
        Return MyBase.Channel.ReverseReverseRepoRecord(request)
    End Function

    ''' <summary>
    ''' Transaction ID and facility ID are both Strings. They are followed by v_bBackAccDatePlace
    ''' and v_bBackAccDateMature in the same order as in ReverseCashMultipleEvent.
    ''' </summary>
    Public Function ReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordRequest = New PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordRequest()
        inValue.v_sTranID = v_sTranID
        inValue.v_sFacilityID = v_sFacilityID
        inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
        inValue.v_bBackAccDateMature = v_bBackAccDateMature
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseReverseRepoRecordResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseReverseRepoRecord(inValue)
        Return retVal.ReverseReverseRepoRecordResult
    End Function

    ''' <summary>
    ''' Same-named overload for ReverseReverseBondView.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ReverseReverseBondView(ByVal request As PelnoVik.RS_RadarDerivative.ReverseReverseBondViewRequest) As PelnoVik.RS_RadarDerivative.ReverseReverseBondViewResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseReverseBondView
        Return MyBase.Channel.ReverseReverseBondView(request)
    End Function

    ''' <summary>
    ''' Returns a table rather than a Boolean: a fund code and two dates go out, a
    ''' sp_GetReverseRepoBondViewDataTable comes back, and nothing is rebound.
    ''' </summary>
    Public Function ReverseReverseBondView(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date) As DsProCshBo.sp_GetReverseRepoBondViewDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseReverseBondViewRequest = New PelnoVik.RS_RadarDerivative.ReverseReverseBondViewRequest()
        inValue.v_qFundCode = v_qFundCode
        inValue.v_PlacementDate = v_PlacementDate
        inValue.v_MaturityDate = v_MaturityDate
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseReverseBondViewResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseReverseBondView(inValue)
        Return retVal.ReverseReverseBondViewResult
    End Function

    ''' <summary>
    ''' Same-named overload for ReverseRepoCreateBBBC.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseRepoCreateBBBC
        Return MyBase.Channel.ReverseRepoCreateBBBC(request)
    End Function

    ''' <summary>
    ''' v_sDTCol is ByRef, so after the call the caller's variable holds the table from the reply.
    ''' ReverseRepoUpdateThreshold takes a parameter of the same name ByVal and does not rebind it.
    ''' Three Dates follow the fund code, in the order place, value, maturity.
    ''' </summary>
    Public Function ReverseRepoCreateBBBC(ByRef v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sValueDate As Date, ByVal v_sMaturityDate As Date) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCRequest = New PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCRequest()
        inValue.v_sDTCol = v_sDTCol
        inValue.v_sqFundCode = v_sqFundCode
        inValue.v_sPlaceDate = v_sPlaceDate
        inValue.v_sValueDate = v_sValueDate
        inValue.v_sMaturityDate = v_sMaturityDate
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseRepoCreateBBBCResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseRepoCreateBBBC(inValue)
        ' Rebound only on a normal return; the Boolean on the next line comes from the same reply.
        v_sDTCol = retVal.v_sDTCol
        Return retVal.ReverseRepoCreateBBBCResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for ReverseRepoUpdateThreshold.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseRepoUpdateThreshold
        Return MyBase.Channel.ReverseRepoUpdateThreshold(request)
    End Function

    ''' <summary>
    ''' Sends one untyped table and returns the reply's Boolean. Both this method and
    ''' ReverseRepoCreateBBBC use System.Data.DataTable, so a table just rebound by
    ''' ReverseRepoCreateBBBC can be passed here as it is.
    ''' </summary>
    Public Function ReverseRepoUpdateThreshold(ByVal v_sDTCol As System.Data.DataTable) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdRequest = New PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdRequest()
        inValue.v_sDTCol = v_sDTCol
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseRepoUpdateThresholdResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseRepoUpdateThreshold(inValue)
        Return retVal.ReverseRepoUpdateThresholdResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for GetMarginByEditqEventTrxID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetMarginByEditqEventTrxID
        Return MyBase.Channel.GetMarginByEditqEventTrxID(request)
    End Function

    ''' <summary>
    ''' Returns the DsProCshBo version of LorvoVexPositionTrnDataTable for one v_qTrnID.
    ''' </summary>
    Public Function GetMarginByEditqEventTrxID(ByVal v_qTrnID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDRequest = New PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDRequest()
        inValue.v_qTrnID = v_qTrnID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetMarginByEditqEventTrxIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetMarginByEditqEventTrxID(inValue)
        Return retVal.GetMarginByEditqEventTrxIDResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetPositionTrnByqTrnCodeqMasterID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetPositionTrnByqTrnCodeqMasterID
        Return MyBase.Channel.GetPositionTrnByqTrnCodeqMasterID(request)
    End Function

    ''' <summary>
    ''' Two ID strings go out, v_qTrnID then v_qMasterID. The result is the DsProGenBo version of
    ''' the position transaction table, unlike GetMarginByEditqEventTrxID just above.
    ''' </summary>
    Public Function GetPositionTrnByqTrnCodeqMasterID(ByVal v_qTrnID As String, ByVal v_qMasterID As String) As DsProGenBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDRequest = New PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDRequest()
        inValue.v_qTrnID = v_qTrnID
        inValue.v_qMasterID = v_qMasterID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetPositionTrnByqTrnCodeqMasterIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetPositionTrnByqTrnCodeqMasterID(inValue)
        Return retVal.GetPositionTrnByqTrnCodeqMasterIDResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for GetMarginByqFacilityID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetMarginByqFacilityID(ByVal request As PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDRequest) As PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetMarginByqFacilityID
        Return MyBase.Channel.GetMarginByqFacilityID(request)
    End Function

    ''' <summary>
    ''' Takes a facility ID and returns a LorvoVexManualJournalTrn table, not a position table.
    ''' ReverseMarginByFacilityID takes the same kind of ID.
    ''' </summary>
    Public Function GetMarginByqFacilityID(ByVal v_qFacID As String) As DsProGenBo.LorvoVexManualJournalTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDRequest = New PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDRequest()
        inValue.v_qFacID = v_qFacID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetMarginByqFacilityIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetMarginByqFacilityID(inValue)
        Return retVal.GetMarginByqFacilityIDResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for ReverseMargin.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_ReverseMargin(ByVal request As PelnoVik.RS_RadarDerivative.ReverseMarginRequest) As PelnoVik.RS_RadarDerivative.ReverseMarginResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseMargin
        Return MyBase.Channel.ReverseMargin(request)
    End Function

    ''' <summary>
    ''' Takes an event ID and returns the reply's Boolean. The by-facility variant below starts from
    ''' a facility ID instead.
    ''' </summary>
    Public Function ReverseMargin(ByVal v_EventID As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseMarginRequest = New PelnoVik.RS_RadarDerivative.ReverseMarginRequest()
        inValue.v_EventID = v_EventID
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseMarginResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseMargin(inValue)
        Return retVal.ReverseMarginResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for ReverseMarginByFacilityID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.ReverseMarginByFacilityID
        Return MyBase.Channel.ReverseMarginByFacilityID(request)
    End Function

    ''' <summary>
    ''' One facility ID goes in and a Boolean comes out. No table or message comes back, so a False
    ''' result carries no reason on this side.
    ''' </summary>
    Public Function ReverseMarginByFacilityID(ByVal v_qFacilityID As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDRequest = New PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDRequest()
        inValue.v_qFacilityID = v_qFacilityID
        Dim retVal As PelnoVik.RS_RadarDerivative.ReverseMarginByFacilityIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).ReverseMarginByFacilityID(inValue)
        Return retVal.ReverseMarginByFacilityIDResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetUpliftmentListing.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetUpliftmentListing(ByVal request As PelnoVik.RS_RadarDerivative.GetUpliftmentListingRequest) As PelnoVik.RS_RadarDerivative.GetUpliftmentListingResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetUpliftmentListing
        Return MyBase.Channel.GetUpliftmentListing(request)
    End Function

    ''' <summary>
    ''' Takes a fund code plus two Date values, v_sPrematureDate then v_sLastMaturityDate. The
    ''' returned DsProCshBo.LorvoVexPositionMstHstDataTable is a different type from the DsProGenBo
    ''' holding tables that the holding lookups return.
    ''' </summary>
    Public Function GetUpliftmentListing(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date) As DsProCshBo.LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetUpliftmentListingRequest = New PelnoVik.RS_RadarDerivative.GetUpliftmentListingRequest()
        inValue.v_FundCode = v_FundCode
        inValue.v_sPrematureDate = v_sPrematureDate
        inValue.v_sLastMaturityDate = v_sLastMaturityDate
        Dim retVal As PelnoVik.RS_RadarDerivative.GetUpliftmentListingResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetUpliftmentListing(inValue)
        Return retVal.GetUpliftmentListingResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for GetTransactionbyqEventTrxID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetTransactionbyqEventTrxID
        Return MyBase.Channel.GetTransactionbyqEventTrxID(request)
    End Function

    ''' <summary>
    ''' One v_sqEventTrxID goes in and the DsProCshBo position transaction table comes back.
    ''' </summary>
    Public Function GetTransactionbyqEventTrxID(ByVal v_sqEventTrxID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDRequest = New PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDRequest()
        inValue.v_sqEventTrxID = v_sqEventTrxID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetTransactionbyqEventTrxIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetTransactionbyqEventTrxID(inValue)
        Return retVal.GetTransactionbyqEventTrxIDResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for GetTransactionbyGroupID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetTransactionbyGroupID(ByVal request As PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDRequest) As PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetTransactionbyGroupID
        Return MyBase.Channel.GetTransactionbyGroupID(request)
    End Function

    ''' <summary>
    ''' Its one argument is named v_sqEventTrxID and goes into the request field of that name, the
    ''' same field name GetTransactionbyqEventTrxID uses.
    ''' </summary>
    Public Function GetTransactionbyGroupID(ByVal v_sqEventTrxID As String) As DsProCshBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDRequest = New PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDRequest()
        inValue.v_sqEventTrxID = v_sqEventTrxID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetTransactionbyGroupIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetTransactionbyGroupID(inValue)
        Return retVal.GetTransactionbyGroupIDResult
    End Function

    ''' <summary>
    ''' Prefixed class-side name for UpdateFacilityTrn.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_UpdateFacilityTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFacilityTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFacilityTrnResponse Implements PelnoVik.RS_RadarDerivative.ICashService.UpdateFacilityTrn
        Return MyBase.Channel.UpdateFacilityTrn(request)
    End Function

    ''' <summary>
    ''' A Sub taking a BoCshFacilityTrn table ByVal. It blocks for the reply like the other Subs,
    ''' and GetFacilitybyFacilityID returns the table type it accepts.
    ''' </summary>
    Public Sub UpdateFacilityTrn(ByVal v_DT As DsProCshBo.BoCshFacilityTrnDataTable)
        Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFacilityTrnRequest = New PelnoVik.RS_RadarDerivative.UpdateFacilityTrnRequest()
        inValue.v_DT = v_DT
        ' No part of the reply is passed back, so the caller learns of a failure only through an
        ' exception.
        Dim retVal As PelnoVik.RS_RadarDerivative.UpdateFacilityTrnResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).UpdateFacilityTrn(inValue)
    End Sub

    ''' <summary>
    ''' Prefixed class-side name for GetFacilitybyFacilityID.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_RadarDerivative_ICashService_GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetFacilitybyFacilityID
        Return MyBase.Channel.GetFacilitybyFacilityID(request)
    End Function

    ''' <summary>
    ''' Reads the facility rows for one v_sqFacilityID as a BoCshFacilityTrnDataTable, the type
    ''' UpdateFacilityTrn sends back.
    ''' </summary>
    Public Function GetFacilitybyFacilityID(ByVal v_sqFacilityID As String) As DsProCshBo.BoCshFacilityTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDRequest = New PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDRequest()
        inValue.v_sqFacilityID = v_sqFacilityID
        Dim retVal As PelnoVik.RS_RadarDerivative.GetFacilitybyFacilityIDResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetFacilitybyFacilityID(inValue)
        Return retVal.GetFacilitybyFacilityIDResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetCshMaturityForNorrotor.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCshMaturityForNorrotor
        Return MyBase.Channel.GetCshMaturityForNorrotor(request)
    End Function

    ''' <summary>
    ''' Seven values describe one position: fund, v_sCPCode, trade and maturity dates, unit face
    ''' value, interest rate and currency. Two Doubles and two Dates sit side by side, so the call
    ''' is only as correct as the caller's argument order.
    ''' </summary>
    Public Function GetCshMaturityForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String) As DsProGenBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorRequest = New PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sCPCode = v_sCPCode
        inValue.v_sTradeDate = v_sTradeDate
        inValue.v_sMaturityDate = v_sMaturityDate
        inValue.v_sUnitFaceValue = v_sUnitFaceValue
        inValue.v_sInterestRate = v_sInterestRate
        inValue.v_sCurrency = v_sCurrency
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCshMaturityForNorrotorResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCshMaturityForNorrotor(inValue)
        Return retVal.GetCshMaturityForNorrotorResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetCshHoldingForNorrotor.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetCshHoldingForNorrotor
        Return MyBase.Channel.GetCshHoldingForNorrotor(request)
    End Function

    ''' <summary>
    ''' Same pairing risk as GetCshMaturityForNorrotor. It takes no currency and returns the holding
    ''' table instead of the transaction table.
    ''' </summary>
    Public Function GetCshHoldingForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double) As DsProGenBo.LorvoVexPositionMstHstDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorRequest = New PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sCPCode = v_sCPCode
        ' v_sPurchaseDate fills the slot where GetCshMaturityForNorrotor has v_sTradeDate; all
        ' values go into the request unchanged.
        inValue.v_sPurchaseDate = v_sPurchaseDate
        inValue.v_sMaturityDate = v_sMaturityDate
        inValue.v_sUnitFaceValue = v_sUnitFaceValue
        inValue.v_sRate = v_sRate
        Dim retVal As PelnoVik.RS_RadarDerivative.GetCshHoldingForNorrotorResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetCshHoldingForNorrotor(inValue)
        Return retVal.GetCshHoldingForNorrotorResult
    End Function

    ''' <summary>
    ''' Same-named overload for GetPositionTrnbyTrnCodeFundCodeTradeDate.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse Implements PelnoVik.RS_RadarDerivative.ICashService.GetPositionTrnbyTrnCodeFundCodeTradeDate
        Return MyBase.Channel.GetPositionTrnbyTrnCodeFundCodeTradeDate(request)
    End Function

    ''' <summary>
    ''' The parameter order is fund code, then transaction code, which is the reverse of the order
    ''' in the method name. Both are Strings, so the compiler does not catch a swap.
    ''' </summary>
    Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
        Dim inValue As PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest = New PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sTrnCode = v_sTrnCode
        inValue.v_sTradeDate = v_sTradeDate
        Dim retVal As PelnoVik.RS_RadarDerivative.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).GetPositionTrnbyTrnCodeFundCodeTradeDate(inValue)
        Return retVal.GetPositionTrnbyTrnCodeFundCodeTradeDateResult
    End Function

    ''' <summary>
    ''' Same-named overload for SellBA.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function SellBA(ByVal request As PelnoVik.RS_RadarDerivative.SellBARequest) As PelnoVik.RS_RadarDerivative.SellBAResponse Implements PelnoVik.RS_RadarDerivative.ICashService.SellBA
        Return MyBase.Channel.SellBA(request)
    End Function

    ''' <summary>
    ''' Takes six values: event ID, sell date, sell rate, value date, v_sCPCode and stock code.
    ''' v_sSellRate is a Double, and the two Dates are separated by that rate.
    ''' </summary>
    Public Function SellBA(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.SellBARequest = New PelnoVik.RS_RadarDerivative.SellBARequest()
        inValue.v_EventID = v_EventID
        inValue.v_sSellDate = v_sSellDate
        inValue.v_sSellRate = v_sSellRate
        inValue.v_sValueDate = v_sValueDate
        inValue.v_sCPCode = v_sCPCode
        inValue.v_sStockCode = v_sStockCode
        Dim retVal As PelnoVik.RS_RadarDerivative.SellBAResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).SellBA(inValue)
        Return retVal.SellBAResult
    End Function

    ''' <summary>
    ''' Same-named overload for CancelCashReservation.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function CancelCashReservation(ByVal request As PelnoVik.RS_RadarDerivative.CancelCashReservationRequest) As PelnoVik.RS_RadarDerivative.CancelCashReservationResponse Implements PelnoVik.RS_RadarDerivative.ICashService.CancelCashReservation
        Return MyBase.Channel.CancelCashReservation(request)
    End Function

    ''' <summary>
    ''' v_sErrMsg is ByRef and makes the same round trip as r_sErrMesg in executeUpliftProcess. The
    ''' untyped table is ByVal and is not rebound.
    ''' </summary>
    Public Function CancelCashReservation(ByVal v_sDT As System.Data.DataTable, ByRef v_sErrMsg As String) As Boolean
        Dim inValue As PelnoVik.RS_RadarDerivative.CancelCashReservationRequest = New PelnoVik.RS_RadarDerivative.CancelCashReservationRequest()
        inValue.v_sDT = v_sDT
        inValue.v_sErrMsg = v_sErrMsg
        Dim retVal As PelnoVik.RS_RadarDerivative.CancelCashReservationResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).CancelCashReservation(inValue)
        ' Overwritten before the Boolean is returned, so after any normal return the caller's
        ' variable holds the reply's value.
        v_sErrMsg = retVal.v_sErrMsg
        Return retVal.CancelCashReservationResult
    End Function

    ''' <summary>
    ''' Same-named overload for BatchPlacementChecking.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function BatchPlacementChecking(ByVal request As PelnoVik.RS_RadarDerivative.BatchPlacementCheckingRequest) As PelnoVik.RS_RadarDerivative.BatchPlacementCheckingResponse Implements PelnoVik.RS_RadarDerivative.ICashService.BatchPlacementChecking
        Return MyBase.Channel.BatchPlacementChecking(request)
    End Function

    ''' <summary>
    ''' A Sub whose only output is the rebound v_sDT. The table goes out with casePlacement, and
    ''' after the reply the caller's variable is replaced by the reply's table, so any result is
    ''' read from that table rather than from a return value.
    ''' </summary>
    Public Sub BatchPlacementChecking(ByRef v_sDT As System.Data.DataTable, ByVal casePlacement As Integer)
        Dim inValue As PelnoVik.RS_RadarDerivative.BatchPlacementCheckingRequest = New PelnoVik.RS_RadarDerivative.BatchPlacementCheckingRequest()
        inValue.v_sDT = v_sDT
        inValue.casePlacement = casePlacement
        Dim retVal As PelnoVik.RS_RadarDerivative.BatchPlacementCheckingResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).BatchPlacementChecking(inValue)
        ' If the call throws, this line never runs and the caller keeps the table it sent.
        v_sDT = retVal.v_sDT
    End Sub

    ''' <summary>
    ''' Same-named overload for AMLTOMSUploadChecking.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function AMLTOMSUploadChecking(ByVal request As PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingRequest) As PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingResponse Implements PelnoVik.RS_RadarDerivative.ICashService.AMLTOMSUploadChecking
        Return MyBase.Channel.AMLTOMSUploadChecking(request)
    End Function

    ''' <summary>
    ''' Same shape as BatchPlacementChecking: a ByRef untyped table plus an Integer casePlacement
    ''' and no return value. Only the service operation called is different.
    ''' </summary>
    Public Sub AMLTOMSUploadChecking(ByRef v_sDT As System.Data.DataTable, ByVal casePlacement As Integer)
        Dim inValue As PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingRequest = New PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingRequest()
        inValue.v_sDT = v_sDT
        inValue.casePlacement = casePlacement
        Dim retVal As PelnoVik.RS_RadarDerivative.AMLTOMSUploadCheckingResponse = CType(Me, PelnoVik.RS_RadarDerivative.ICashService).AMLTOMSUploadChecking(inValue)
        ' Like every rebinding in this class, this happens only after a normal reply.
        v_sDT = retVal.v_sDT
    End Sub

End Class
End Namespace
