' Lets the rest of the program call the remote ICashService contract as ordinary synchronous
' methods on a ClientBase subclass. Every operation appears twice. One member takes a ready-made
' request message, implements the interface member and hands the message unchanged to
' MyBase.Channel. The other is a public wrapper: it copies its arguments into a new request, calls
' the first member through the interface, and returns only the result field of the response.
' Wrappers with ByRef parameters also send the caller's current value and then overwrite the
' caller's variable with the matching response field. The binding and endpoint chosen in the
' constructor are held by ClientBase, so every call on one instance goes to the same service
' address.
Namespace RS_GarleNo
    
    ''' <summary>
    ''' The debugger steps over the members of this class, so stepping into a call goes past the
    ''' wrapper instead of stopping in it. The EditorBrowsable attributes on the request-message
    ''' members hide them from default IntelliSense lists, which leaves the plain-argument wrappers
    ''' as the visible surface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CashServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_GarleNo.ICashService)
        Implements PelnoVik.RS_GarleNo.ICashService
        
        ''' <summary>
        ''' Uses the endpoint for this contract found in the application configuration file.
        ''' ClientBase raises an error when that configuration does not provide a usable single
        ''' endpoint, so a new deployment needs a matching client endpoint entry before this
        ''' constructor works.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named endpoint element from configuration, which allows one configuration to
        ''' list several endpoints for this contract. An unknown name surfaces as an error from
        ''' ClientBase, not as a failed call later on.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours still come from the named configuration entry, but the address in
        ''' the string replaces the configured address. This lets the same settings point at another
        ''' server without editing configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but an EndpointAddress can also carry identity and
        ''' address headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all: the caller supplies both the binding and the address
        ''' in code. Binding settings such as message size limits and timeouts then come only from
        ''' the Binding object passed here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This member takes the raw request message and is the real implementation of
        ''' ICashService.GetCashHoldingByStockCode, reached through the Implements clause. Its
        ''' prefixed name keeps it apart from the public wrapper of the plain name. A caller holding
        ''' a CashServiceClient reference sees it under this prefixed name. A caller holding an
        ''' ICashService reference reaches it as GetCashHoldingByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_GetCashHoldingByStockCode(ByVal request As PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeRequest) As PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeResponse Implements PelnoVik.RS_GarleNo.ICashService.GetCashHoldingByStockCode
            ' The channel is created by ClientBase on first use and reused for later calls on this
            ' instance. The call blocks until a reply, an error or the binding's timeout. Nothing
            ' here catches exceptions, so communication and service errors reach the wrapper's
            ' caller unchanged. After such an error a ClientBase channel may be left unusable, and
            ' a fresh client may be needed.
            Return MyBase.Channel.GetCashHoldingByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The result type is DsProGenBo.v_LorvoVexPositionMstHstDataTable. It is a different class
        ''' from the LorvoVexPositionMstHstDataTable returned by GetCashCurrentHoldingByFundNTradeDate,
        ''' so the two results cannot be assigned to each other.
        ''' </summary>
        Public Function GetCashHoldingByStockCode(ByVal v_sStocCode As String) As PelnoVik.RS_GarleNo.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            ' Each call builds a new request object, so no argument from an earlier call can leak
            ' into this one.
            Dim inValue As PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeRequest = New PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeRequest()
            inValue.v_sStocCode = v_sStocCode
            ' Calling through ICashService reaches whichever member implements the operation, even
            ' when that member has another name in this class, as
            ' RS_GarleNo_ICashService_GetCashHoldingByStockCode does here.
            Dim retVal As PelnoVik.RS_GarleNo.GetCashHoldingByStockCodeResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetCashHoldingByStockCode(inValue)
            ' Only the result field leaves the method. Any other data the response carries is
            ' dropped here.
            Return retVal.GetCashHoldingByStockCodeResult
        End Function
        
        ''' <summary>
        ''' This member and the wrapper below share one name. VB tells them apart by argument list:
        ''' a single request-message argument selects this one, and four plain arguments select the
        ''' wrapper. Both are public, because a Function with no access modifier in a class is
        ''' Public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal request As PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityRequest) As PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityResponse Implements PelnoVik.RS_GarleNo.ICashService.GetMissOutMaturedCshHoldingToGenerateMaturity
            Return MyBase.Channel.GetMissOutMaturedCshHoldingToGenerateMaturity(request)
        End Function
        
        ''' <summary>
        ''' The cycle number, maturity date, fund and stock are sent exactly as given. Nothing here
        ''' checks their ranges or relations, so any rule about valid combinations is enforced only
        ''' by the service.
        ''' </summary>
        Public Function GetMissOutMaturedCshHoldingToGenerateMaturity(ByVal v_iCycle As Integer, ByVal v_MaturityDate As Date, ByVal v_sFund As String, ByVal v_sStock As String) As PelnoVik.RS_GarleNo.DsProGenBo.spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityRequest = New PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            ' The cast to ICashService routes the call to the request-message overload through its
            ' Implements mapping, instead of relying on overload resolution between the two
            ' same-named members.
            Dim retVal As PelnoVik.RS_GarleNo.GetMissOutMaturedCshHoldingToGenerateMaturityResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetMissOutMaturedCshHoldingToGenerateMaturity(inValue)
            Return retVal.GetMissOutMaturedCshHoldingToGenerateMaturityResult
        End Function
        
        ''' <summary>
        ''' This implements ICashService.ExecuteProposeDeal under a prefixed name. Code that holds
        ''' the interface calls ExecuteProposeDeal, while code that holds this class calls it by
        ''' this name or uses the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_ExecuteProposeDeal(ByVal request As PelnoVik.RS_GarleNo.ExecuteProposeDealRequest) As PelnoVik.RS_GarleNo.ExecuteProposeDealResponse Implements PelnoVik.RS_GarleNo.ICashService.ExecuteProposeDeal
            Return MyBase.Channel.ExecuteProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' The table goes to the service and comes back: the caller's variable is replaced by the
        ''' table carried in the response, so it can show changes the service made. The Boolean
        ''' return value is separate from that table.
        ''' </summary>
        Public Function ExecuteProposeDeal(ByRef r_DTProposeTrn As PelnoVik.RS_GarleNo.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ExecuteProposeDealRequest = New PelnoVik.RS_GarleNo.ExecuteProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As PelnoVik.RS_GarleNo.ExecuteProposeDealResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ExecuteProposeDeal(inValue)
            ' This assignment runs only after a reply arrives. If the call throws, the caller's
            ' variable still refers to the table it passed in. Other references the caller kept to
            ' the original table are never updated by this line.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            Return retVal.ExecuteProposeDealResult
        End Function
        
        ''' <summary>
        ''' This request-message overload shares its name with the wrapper below and is selected
        ''' only by passing an executeUpliftProcessRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function executeUpliftProcess(ByVal request As PelnoVik.RS_GarleNo.executeUpliftProcessRequest) As PelnoVik.RS_GarleNo.executeUpliftProcessResponse Implements PelnoVik.RS_GarleNo.ICashService.executeUpliftProcess
            Return MyBase.Channel.executeUpliftProcess(request)
        End Function
        
        ''' <summary>
        ''' The thirty-two arguments are positional. Runs of same-typed parameters mean a swapped
        ''' pair compiles without warning: six Doubles from v_dbCostFC to v_dbMstCostFC, and several
        ''' Dates and Strings. Passing them by name, for example v_dbCostSC:=x, keeps the mapping
        ''' visible. r_sErrMesg is the only ByRef argument.
        ''' </summary>
        Public Function executeUpliftProcess(ByVal v_sTrnCode As String, ByVal v_sUpliftCshID As String, ByVal v_sStockCode As String, ByVal v_dbRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_iCycle As Integer, ByVal v_sFundcode As String, ByVal VarsCustodian As String, ByVal v_sSourceBankAccNo As String, ByVal v_sSettCcy As String, ByVal v_dbCostFC As Double, ByVal v_dbCostSC As Double, ByVal v_dbGrossProceed As Double, ByVal v_dbExchRateSF As Double, ByVal v_dbNetProceed As Double, ByVal v_dbMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dbIntReceive As Double, ByVal v_sTransfer As Boolean, ByVal v_sFundCodeTransfer As String, ByVal v_sCPCodeTransfer As String, ByVal v_sSourceBankAccNoTransfer As String, ByVal v_dtAccDateTransfer As Date, ByVal v_sTrnIDCapital As String, ByVal v_sKeyInBy As String, ByVal v_dtDealerKeyInDate As Date, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.executeUpliftProcessRequest = New PelnoVik.RS_GarleNo.executeUpliftProcessRequest()
            ' Each argument goes into the request field of the same name in declaration order,
            ' names included as they stand: VarsCustodian has no v_ prefix, and v_sTransfer holds
            ' a Boolean.
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sUpliftCshID = v_sUpliftCshID
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dbRate = v_dbRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_bManAccDate = v_bManAccDate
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
            ' The transfer flag travels with its own fund code, counterparty code, bank account
            ' and accounting date. These fields are always sent, whether the flag is True or
            ' False. What the service does with them when the flag is False is decided on the
            ' service side.
            inValue.v_sTransfer = v_sTransfer
            inValue.v_sFundCodeTransfer = v_sFundCodeTransfer
            inValue.v_sCPCodeTransfer = v_sCPCodeTransfer
            inValue.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            inValue.v_dtAccDateTransfer = v_dtAccDateTransfer
            inValue.v_sTrnIDCapital = v_sTrnIDCapital
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            ' The caller's current message text is sent as well, so the service receives it as the
            ' starting value for r_sErrMesg.
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_GarleNo.executeUpliftProcessResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).executeUpliftProcess(inValue)
            ' The caller's variable is overwritten with the reply's r_sErrMesg. For example, a
            ' caller whose variable held "old" sees whatever text the service returned once the
            ' call finishes. If the call throws, the variable is left holding "old".
            r_sErrMesg = retVal.r_sErrMesg
            ' Success and the message come back in separate fields. A False result and the text in
            ' r_sErrMesg should be read together, because the Boolean alone gives no reason.
            Return retVal.executeUpliftProcessResult
        End Function
        
        ''' <summary>
        ''' This request-message overload shares its name with the wrapper and is selected by
        ''' passing an executeQuickCashAdjustmentRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function executeQuickCashAdjustment(ByVal request As PelnoVik.RS_GarleNo.executeQuickCashAdjustmentRequest) As PelnoVik.RS_GarleNo.executeQuickCashAdjustmentResponse Implements PelnoVik.RS_GarleNo.ICashService.executeQuickCashAdjustment
            Return MyBase.Channel.executeQuickCashAdjustment(request)
        End Function
        
        ''' <summary>
        ''' The wrapper sends the master ID, the rate and two dates, and round-trips r_sErrMesg the
        ''' same way as executeUpliftProcess. The accounting date and maturity date are both Dates
        ''' and sit next to each other, so swapping them still compiles.
        ''' </summary>
        Public Function executeQuickCashAdjustment(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.executeQuickCashAdjustmentRequest = New PelnoVik.RS_GarleNo.executeQuickCashAdjustmentRequest()
            inValue.v_sqMasterID = v_sqMasterID
            inValue.v_dbRate = v_dbRate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            ' The caller's message text is copied out before the call, so the service sees the
            ' caller's starting value.
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_GarleNo.executeQuickCashAdjustmentResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).executeQuickCashAdjustment(inValue)
            ' This write-back happens only when the call returns normally, so after an exception
            ' r_sErrMesg keeps what the caller passed in.
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.executeQuickCashAdjustmentResult
        End Function
        
        ''' <summary>
        ''' Implements ICashService.GetCashFlowTrnByBizDateNStockCurr directly under the interface
        ''' member's own name. The wrapper below overloads that name with plain arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCashFlowTrnByBizDateNStockCurr(ByVal request As PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrRequest) As PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrResponse Implements PelnoVik.RS_GarleNo.ICashService.GetCashFlowTrnByBizDateNStockCurr
            Return MyBase.Channel.GetCashFlowTrnByBizDateNStockCurr(request)
        End Function
        
        ''' <summary>
        ''' The fund code parameter is named sFundCode without the v_ prefix, but it is copied into
        ''' the request field of that name like every other argument. The company ID is sent
        ''' explicitly on every call, and nothing is filled in from the client.
        ''' </summary>
        Public Function GetCashFlowTrnByBizDateNStockCurr(ByVal v_sStockCurr As String, ByVal v_dtBizDate As Date, ByVal v_iCycle As Integer, ByVal sFundCode As String, ByVal v_sCurrentCompanyID As String) As PelnoVik.RS_GarleNo.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrRequest = New PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrRequest()
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iCycle = v_iCycle
            inValue.sFundCode = sFundCode
            inValue.v_sCurrentCompanyID = v_sCurrentCompanyID
            Dim retVal As PelnoVik.RS_GarleNo.GetCashFlowTrnByBizDateNStockCurrResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetCashFlowTrnByBizDateNStockCurr(inValue)
            Return retVal.GetCashFlowTrnByBizDateNStockCurrResult
        End Function
        
        ''' <summary>
        ''' This member shares its name with the Boolean wrapper below, and the argument type
        ''' chooses between them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateCashFlowTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateCashFlowTrnRequest) As PelnoVik.RS_GarleNo.UpdateCashFlowTrnResponse Implements PelnoVik.RS_GarleNo.ICashService.UpdateCashFlowTrn
            Return MyBase.Channel.UpdateCashFlowTrn(request)
        End Function
        
        ''' <summary>
        ''' The settlement leg is an Integer sent unchanged. This client does not define which
        ''' values are valid, so an out-of-range number is reported only by whatever the service
        ''' returns or throws.
        ''' </summary>
        Public Function UpdateCashFlowTrn(ByVal v_sCshID As String, ByVal v_iSettlementLeg As Integer) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UpdateCashFlowTrnRequest = New PelnoVik.RS_GarleNo.UpdateCashFlowTrnRequest()
            inValue.v_sCshID = v_sCshID
            inValue.v_iSettlementLeg = v_iSettlementLeg
            Dim retVal As PelnoVik.RS_GarleNo.UpdateCashFlowTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).UpdateCashFlowTrn(inValue)
            Return retVal.UpdateCashFlowTrnResult
        End Function
        
        ''' <summary>
        ''' Implements GetFoCshBankDetail for request messages. The wrapper below overloads the same
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCshBankDetail(ByVal request As PelnoVik.RS_GarleNo.GetFoCshBankDetailRequest) As PelnoVik.RS_GarleNo.GetFoCshBankDetailResponse Implements PelnoVik.RS_GarleNo.ICashService.GetFoCshBankDetail
            Return MyBase.Channel.GetFoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' The returned _FoCshBankDetailDataTable is the same type that SaveFundBankDetail and
        ''' SaveCapTrn accept ByRef. A table fetched here can be edited and passed straight back to
        ''' either of them.
        ''' </summary>
        Public Function GetFoCshBankDetail(ByVal v_sFundCode As String, ByVal v_sCurrency As String) As PelnoVik.RS_GarleNo.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoCshBankDetailRequest = New PelnoVik.RS_GarleNo.GetFoCshBankDetailRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetFoCshBankDetailResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetFoCshBankDetail(inValue)
            Return retVal.GetFoCshBankDetailResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of SaveFundBankDetail is chosen when a
        ''' SaveFundBankDetailRequest is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveFundBankDetail(ByVal request As PelnoVik.RS_GarleNo.SaveFundBankDetailRequest) As PelnoVik.RS_GarleNo.SaveFundBankDetailResponse Implements PelnoVik.RS_GarleNo.ICashService.SaveFundBankDetail
            Return MyBase.Channel.SaveFundBankDetail(request)
        End Function
        
        ''' <summary>
        ''' The table argument is ByRef and comes first, and the fund code and currency code follow
        ''' it. Both codes are Strings, so swapping them compiles.
        ''' </summary>
        Public Function SaveFundBankDetail(ByRef r_DTFundBankTrn As PelnoVik.RS_GarleNo.DsProCshFo._FoCshBankDetailDataTable, ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.SaveFundBankDetailRequest = New PelnoVik.RS_GarleNo.SaveFundBankDetailRequest()
            inValue.r_DTFundBankTrn = r_DTFundBankTrn
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_GarleNo.SaveFundBankDetailResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).SaveFundBankDetail(inValue)
            ' The caller's table variable is replaced by the table in the reply, which can carry
            ' changes the service made during the save. When the call throws, this line never runs
            ' and the caller keeps the table it passed.
            r_DTFundBankTrn = retVal.r_DTFundBankTrn
            Return retVal.SaveFundBankDetailResult
        End Function
        
        ''' <summary>
        ''' Implements ICashService.SaveCapTrn under a prefixed name, so a call to SaveCapTrn on
        ''' this class always reaches the ByRef wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_SaveCapTrn(ByVal request As PelnoVik.RS_GarleNo.SaveCapTrnRequest) As PelnoVik.RS_GarleNo.SaveCapTrnResponse Implements PelnoVik.RS_GarleNo.ICashService.SaveCapTrn
            Return MyBase.Channel.SaveCapTrn(request)
        End Function
        
        ''' <summary>
        ''' The parameter type is _FoCshBankDetailDataTable, the same table type used for fund bank
        ''' details, so a table of that type must be built or fetched before calling.
        ''' </summary>
        Public Function SaveCapTrn(ByRef r_DTCAPTrn As PelnoVik.RS_GarleNo.DsProCshFo._FoCshBankDetailDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.SaveCapTrnRequest = New PelnoVik.RS_GarleNo.SaveCapTrnRequest()
            inValue.r_DTCAPTrn = r_DTCAPTrn
            Dim retVal As PelnoVik.RS_GarleNo.SaveCapTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).SaveCapTrn(inValue)
            ' As in the other ByRef wrappers, the caller's variable is overwritten only after a
            ' successful reply.
            r_DTCAPTrn = retVal.r_DTCAPTrn
            Return retVal.SaveCapTrnResult
        End Function
        
        ''' <summary>
        ''' Implements GetCshReserveTrnByReserveID under a prefixed name. The plain name on this
        ''' class is the single-String wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_GetCshReserveTrnByReserveID(ByVal request As PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDRequest) As PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDResponse Implements PelnoVik.RS_GarleNo.ICashService.GetCshReserveTrnByReserveID
            Return MyBase.Channel.GetCshReserveTrnByReserveID(request)
        End Function
        
        ''' <summary>
        ''' The result type, LorvoVexCashReservationTrnDataTable from DsProCshBo, is also what
        ''' UpdateCshReserveTrn and AddBatchCashReservation accept and what ListCashReservationTrn
        ''' returns. Reservation rows can therefore move between these calls without conversion.
        ''' </summary>
        Public Function GetCshReserveTrnByReserveID(ByVal v_sReserveID As String) As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDRequest = New PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDRequest()
            inValue.v_sReserveID = v_sReserveID
            Dim retVal As PelnoVik.RS_GarleNo.GetCshReserveTrnByReserveIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetCshReserveTrnByReserveID(inValue)
            Return retVal.GetCshReserveTrnByReserveIDResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateCshReserveTrn under a prefixed name. The response type exists even
        ''' though the operation returns no value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_UpdateCshReserveTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateCshReserveTrnRequest) As PelnoVik.RS_GarleNo.UpdateCshReserveTrnResponse Implements PelnoVik.RS_GarleNo.ICashService.UpdateCshReserveTrn
            Return MyBase.Channel.UpdateCshReserveTrn(request)
        End Function
        
        ''' <summary>
        ''' The table is passed ByVal, so the caller never receives a changed table back from this
        ''' call, unlike the ByRef save wrappers.
        ''' </summary>
        Public Sub UpdateCshReserveTrn(ByVal v_DT As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexCashReservationTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateCshReserveTrnRequest = New PelnoVik.RS_GarleNo.UpdateCshReserveTrnRequest()
            inValue.v_DT = v_DT
            ' The response is stored but never read. Success can be inferred only from the call
            ' returning without an exception.
            Dim retVal As PelnoVik.RS_GarleNo.UpdateCshReserveTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).UpdateCshReserveTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This request-message overload shares its name with the Sub wrapper and is picked by
        ''' argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMasterRatioFlagForProposeDeal(ByVal request As PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealRequest) As PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealResponse Implements PelnoVik.RS_GarleNo.ICashService.UpdateMasterRatioFlagForProposeDeal
            Return MyBase.Channel.UpdateMasterRatioFlagForProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' The ratio travels as an Integer unchanged. The Sub returns nothing, so completion
        ''' without an exception is the only sign that the update went through.
        ''' </summary>
        Public Sub UpdateMasterRatioFlagForProposeDeal(ByVal v_sMasterID As String, ByVal v_iRatio As Integer)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealRequest = New PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iRatio = v_iRatio
            ' The response is read into retVal and discarded, since the operation returns no
            ' value.
            Dim retVal As PelnoVik.RS_GarleNo.UpdateMasterRatioFlagForProposeDealResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).UpdateMasterRatioFlagForProposeDeal(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements DownloadMaturity for request messages. The eight-argument wrapper overloads
        ''' the same name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadMaturity(ByVal request As PelnoVik.RS_GarleNo.DownloadMaturityRequest) As PelnoVik.RS_GarleNo.DownloadMaturityResponse Implements PelnoVik.RS_GarleNo.ICashService.DownloadMaturity
            Return MyBase.Channel.DownloadMaturity(request)
        End Function
        
        ''' <summary>
        ''' Three Date parameters sit next to each other: maturity date, business date and history
        ''' date. A call with two of them swapped compiles and reaches the service unchanged, so
        ''' their order must be checked at each call site.
        ''' </summary>
        Public Function DownloadMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_dtBizDate As Date, ByVal v_dtHistoryDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_Trustee As String, ByVal v_sUser As String) As PelnoVik.RS_GarleNo.DsProCshBo.pBoCshDownloadMaturityDataTable
            Dim inValue As PelnoVik.RS_GarleNo.DownloadMaturityRequest = New PelnoVik.RS_GarleNo.DownloadMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_Trustee = v_Trustee
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_GarleNo.DownloadMaturityResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).DownloadMaturity(inValue)
            Return retVal.DownloadMaturityResult
        End Function
        
        ''' <summary>
        ''' This request-message overload shares its name with the wrapper and is selected by
        ''' passing a DownloadMaturityProposeDealRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadMaturityProposeDeal(ByVal request As PelnoVik.RS_GarleNo.DownloadMaturityProposeDealRequest) As PelnoVik.RS_GarleNo.DownloadMaturityProposeDealResponse Implements PelnoVik.RS_GarleNo.ICashService.DownloadMaturityProposeDeal
            Return MyBase.Channel.DownloadMaturityProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' Unlike DownloadMaturity, the result comes from DsProGenBo, not DsProCshBo. Its table
        ''' cannot be assigned to the maturity tables from the other download calls.
        ''' </summary>
        Public Function DownloadMaturityProposeDeal(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CurrencyCode As String) As PelnoVik.RS_GarleNo.DsProGenBo.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Dim inValue As PelnoVik.RS_GarleNo.DownloadMaturityProposeDealRequest = New PelnoVik.RS_GarleNo.DownloadMaturityProposeDealRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CurrencyCode = v_CurrencyCode
            Dim retVal As PelnoVik.RS_GarleNo.DownloadMaturityProposeDealResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).DownloadMaturityProposeDeal(inValue)
            Return retVal.DownloadMaturityProposeDealResult
        End Function
        
        ''' <summary>
        ''' Implements DownloadOmnibusMaturity for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadOmnibusMaturity(ByVal request As PelnoVik.RS_GarleNo.DownloadOmnibusMaturityRequest) As PelnoVik.RS_GarleNo.DownloadOmnibusMaturityResponse Implements PelnoVik.RS_GarleNo.ICashService.DownloadOmnibusMaturity
            Return MyBase.Channel.DownloadOmnibusMaturity(request)
        End Function
        
        ''' <summary>
        ''' This takes the company, maturity date, counterparty code and fund, the same first four
        ''' kinds of argument as DownloadMaturity but without the business date, history date,
        ''' trustee and user. Its result is a separate omnibus table type.
        ''' </summary>
        Public Function DownloadOmnibusMaturity(ByVal v_CompanyID As String, ByVal v_MaturityDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String) As PelnoVik.RS_GarleNo.DsProCshBo.pBoCshDownloadOmnibusMaturityDataTable
            Dim inValue As PelnoVik.RS_GarleNo.DownloadOmnibusMaturityRequest = New PelnoVik.RS_GarleNo.DownloadOmnibusMaturityRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            Dim retVal As PelnoVik.RS_GarleNo.DownloadOmnibusMaturityResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).DownloadOmnibusMaturity(inValue)
            Return retVal.DownloadOmnibusMaturityResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of DownloadAllSettledMaturity is chosen by passing a
        ''' DownloadAllSettledMaturityRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadAllSettledMaturity(ByVal request As PelnoVik.RS_GarleNo.DownloadAllSettledMaturityRequest) As PelnoVik.RS_GarleNo.DownloadAllSettledMaturityResponse Implements PelnoVik.RS_GarleNo.ICashService.DownloadAllSettledMaturity
            Return MyBase.Channel.DownloadAllSettledMaturity(request)
        End Function
        
        ''' <summary>
        ''' The company ID and user are sent as plain Strings from the caller. Nothing here fills
        ''' them in, so each call site must supply them.
        ''' </summary>
        Public Function DownloadAllSettledMaturity(ByVal v_sCompanyID As String, ByVal v_dtMaturityDate As Date, ByVal v_sFund As String, ByVal v_sUser As String) As PelnoVik.RS_GarleNo.DsProCshBo.pBoCshDownloadAllSettledMaturityTransactionDataTable
            Dim inValue As PelnoVik.RS_GarleNo.DownloadAllSettledMaturityRequest = New PelnoVik.RS_GarleNo.DownloadAllSettledMaturityRequest()
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFund = v_sFund
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_GarleNo.DownloadAllSettledMaturityResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).DownloadAllSettledMaturity(inValue)
            Return retVal.DownloadAllSettledMaturityResult
        End Function
        
        ''' <summary>
        ''' Implements GetAllFoCash. Because the wrapper takes no arguments, the two overloads
        ''' differ only by whether a request is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAllFoCash(ByVal request As PelnoVik.RS_GarleNo.GetAllFoCashRequest) As PelnoVik.RS_GarleNo.GetAllFoCashResponse Implements PelnoVik.RS_GarleNo.ICashService.GetAllFoCash
            Return MyBase.Channel.GetAllFoCash(request)
        End Function
        
        Public Function GetAllFoCash() As PelnoVik.RS_GarleNo.DsProCshFo.sp_GetPlacementandProposeDealDataTable
            ' The request is sent with no fields set, so the operation takes no filter from this
            ' client.
            Dim inValue As PelnoVik.RS_GarleNo.GetAllFoCashRequest = New PelnoVik.RS_GarleNo.GetAllFoCashRequest()
            Dim retVal As PelnoVik.RS_GarleNo.GetAllFoCashResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetAllFoCash(inValue)
            Return retVal.GetAllFoCashResult
        End Function
        
        ''' <summary>
        ''' Implements DownloadPlacement for request messages. The seven-argument wrapper overloads
        ''' the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadPlacement(ByVal request As PelnoVik.RS_GarleNo.DownloadPlacementRequest) As PelnoVik.RS_GarleNo.DownloadPlacementResponse Implements PelnoVik.RS_GarleNo.ICashService.DownloadPlacement
            Return MyBase.Channel.DownloadPlacement(request)
        End Function
        
        ''' <summary>
        ''' v_OmnibusFlag is an Integer, not a Boolean, and is sent as given. The returned
        ''' FoCshPositionTrnDataTable is the type EditPlacement accepts, so placements fetched here
        ''' can be edited and sent back.
        ''' </summary>
        Public Function DownloadPlacement(ByVal v_CompanyID As String, ByVal v_PlaceDate As Date, ByVal v_CPCode As String, ByVal v_Fund As String, ByVal v_OmnibusFlag As Integer, ByVal v_sCurrency As String, ByVal v_sUser As String) As PelnoVik.RS_GarleNo.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.DownloadPlacementRequest = New PelnoVik.RS_GarleNo.DownloadPlacementRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_PlaceDate = v_PlaceDate
            inValue.v_CPCode = v_CPCode
            inValue.v_Fund = v_Fund
            inValue.v_OmnibusFlag = v_OmnibusFlag
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_GarleNo.DownloadPlacementResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).DownloadPlacement(inValue)
            Return retVal.DownloadPlacementResult
        End Function
        
        ''' <summary>
        ''' Implements DeleteFoCshPositionTrnByID under a prefixed name. On this class the plain
        ''' name is the Boolean wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_DeleteFoCshPositionTrnByID(ByVal request As PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDRequest) As PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDResponse Implements PelnoVik.RS_GarleNo.ICashService.DeleteFoCshPositionTrnByID
            Return MyBase.Channel.DeleteFoCshPositionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' Only the cash transaction ID is sent. Unlike CancelTradeFoCshPositionTrnByID, no user or
        ''' time goes with the request.
        ''' </summary>
        Public Function DeleteFoCshPositionTrnByID(ByVal v_CashTrnID As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDRequest = New PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            Dim retVal As PelnoVik.RS_GarleNo.DeleteFoCshPositionTrnByIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).DeleteFoCshPositionTrnByID(inValue)
            Return retVal.DeleteFoCshPositionTrnByIDResult
        End Function
        
        ''' <summary>
        ''' This request-message overload shares its name with the wrapper and is chosen by argument
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CancelTradeFoCshPositionTrnByID(ByVal request As PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDRequest) As PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDResponse Implements PelnoVik.RS_GarleNo.ICashService.CancelTradeFoCshPositionTrnByID
            Return MyBase.Channel.CancelTradeFoCshPositionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' The key-in user and time come from the caller. The client adds no timestamp of its own,
        ''' so the caller decides which time is recorded.
        ''' </summary>
        Public Function CancelTradeFoCshPositionTrnByID(ByVal v_CashTrnID As String, ByVal v_sKeyInBy As String, ByVal v_dtkeyintime As Date) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDRequest = New PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDRequest()
            inValue.v_CashTrnID = v_CashTrnID
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtkeyintime = v_dtkeyintime
            Dim retVal As PelnoVik.RS_GarleNo.CancelTradeFoCshPositionTrnByIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).CancelTradeFoCshPositionTrnByID(inValue)
            Return retVal.CancelTradeFoCshPositionTrnByIDResult
        End Function
        
        ''' <summary>
        ''' Implements EditPlacement under a prefixed name. The plain name on this class is the
        ''' table wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_EditPlacement(ByVal request As PelnoVik.RS_GarleNo.EditPlacementRequest) As PelnoVik.RS_GarleNo.EditPlacementResponse Implements PelnoVik.RS_GarleNo.ICashService.EditPlacement
            Return MyBase.Channel.EditPlacement(request)
        End Function
        
        ''' <summary>
        ''' The table is passed ByVal, so rows the service changes during the edit are not returned.
        ''' Only the Boolean reports the outcome.
        ''' </summary>
        Public Function EditPlacement(ByVal DT As PelnoVik.RS_GarleNo.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.EditPlacementRequest = New PelnoVik.RS_GarleNo.EditPlacementRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_GarleNo.EditPlacementResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).EditPlacement(inValue)
            Return retVal.EditPlacementResult
        End Function
        
        ''' <summary>
        ''' Implements GetOmnibusGroupingList for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetOmnibusGroupingList(ByVal request As PelnoVik.RS_GarleNo.GetOmnibusGroupingListRequest) As PelnoVik.RS_GarleNo.GetOmnibusGroupingListResponse Implements PelnoVik.RS_GarleNo.ICashService.GetOmnibusGroupingList
            Return MyBase.Channel.GetOmnibusGroupingList(request)
        End Function
        
        ''' <summary>
        ''' The maturity date is a Nullable(Of Date), so a caller can pass Nothing instead of a
        ''' date. What the service does with a missing date is decided on its side.
        ''' </summary>
        Public Function GetOmnibusGroupingList(ByVal v_CompanyID As String, ByVal v_MaturityDate As System.Nullable(Of Date), ByVal v_Custodian As String) As PelnoVik.RS_GarleNo.DsProCshBo.pBoCshOmnibusGroupSelectDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetOmnibusGroupingListRequest = New PelnoVik.RS_GarleNo.GetOmnibusGroupingListRequest()
            inValue.v_CompanyID = v_CompanyID
            ' The nullable value is copied into the request as it stands, whether or not it has a
            ' value.
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Dim retVal As PelnoVik.RS_GarleNo.GetOmnibusGroupingListResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetOmnibusGroupingList(inValue)
            Return retVal.GetOmnibusGroupingListResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of GetOmnibusFundsList is chosen by passing a
        ''' GetOmnibusFundsListRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetOmnibusFundsList(ByVal request As PelnoVik.RS_GarleNo.GetOmnibusFundsListRequest) As PelnoVik.RS_GarleNo.GetOmnibusFundsListResponse Implements PelnoVik.RS_GarleNo.ICashService.GetOmnibusFundsList
            Return MyBase.Channel.GetOmnibusFundsList(request)
        End Function
        
        ''' <summary>
        ''' This takes the same three arguments as GetOmnibusGroupingList, including the nullable
        ''' maturity date, but returns the funds table, not the grouping table.
        ''' </summary>
        Public Function GetOmnibusFundsList(ByVal v_CompanyID As String, ByVal v_MaturityDate As System.Nullable(Of Date), ByVal v_Custodian As String) As PelnoVik.RS_GarleNo.DsProCshBo.pBoCshOmnibusFundsSelectDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetOmnibusFundsListRequest = New PelnoVik.RS_GarleNo.GetOmnibusFundsListRequest()
            inValue.v_CompanyID = v_CompanyID
            inValue.v_MaturityDate = v_MaturityDate
            inValue.v_Custodian = v_Custodian
            Dim retVal As PelnoVik.RS_GarleNo.GetOmnibusFundsListResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetOmnibusFundsList(inValue)
            Return retVal.GetOmnibusFundsListResult
        End Function
        
        ''' <summary>
        ''' Implements ReverseCashMultipleEvent for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseCashMultipleEvent(ByVal request As PelnoVik.RS_GarleNo.ReverseCashMultipleEventRequest) As PelnoVik.RS_GarleNo.ReverseCashMultipleEventResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseCashMultipleEvent
            Return MyBase.Channel.ReverseCashMultipleEvent(request)
        End Function
        
        ''' <summary>
        ''' Two Boolean flags follow the placement ID: one for the placement's accounting date and
        ''' one for maturity. Swapped flags still compile, so passing them by name avoids a silent
        ''' mix-up.
        ''' </summary>
        Public Function ReverseCashMultipleEvent(ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseCashMultipleEventRequest = New PelnoVik.RS_GarleNo.ReverseCashMultipleEventRequest()
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Dim retVal As PelnoVik.RS_GarleNo.ReverseCashMultipleEventResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseCashMultipleEvent(inValue)
            Return retVal.ReverseCashMultipleEventResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of AddCashReservation is chosen by passing an
        ''' AddCashReservationRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddCashReservation(ByVal request As PelnoVik.RS_GarleNo.AddCashReservationRequest) As PelnoVik.RS_GarleNo.AddCashReservationResponse Implements PelnoVik.RS_GarleNo.ICashService.AddCashReservation
            Return MyBase.Channel.AddCashReservation(request)
        End Function
        
        ''' <summary>
        ''' The update mode and reserve ID are free Strings sent unchanged. Nothing here checks that
        ''' the end date is not before the start date, or that the amount is positive.
        ''' </summary>
        Public Function AddCashReservation(ByVal v_sFundCode As String, ByVal v_sCurr As String, ByVal v_dtReserveStartDate As Date, ByVal v_dtReserveEndDate As Date, ByVal v_sRemarks As String, ByVal v_dbAmount As Double, ByVal v_sUpdateMode As String, ByVal v_sReserveID As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.AddCashReservationRequest = New PelnoVik.RS_GarleNo.AddCashReservationRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurr = v_sCurr
            inValue.v_dtReserveStartDate = v_dtReserveStartDate
            inValue.v_dtReserveEndDate = v_dtReserveEndDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dbAmount = v_dbAmount
            inValue.v_sUpdateMode = v_sUpdateMode
            inValue.v_sReserveID = v_sReserveID
            Dim retVal As PelnoVik.RS_GarleNo.AddCashReservationResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).AddCashReservation(inValue)
            Return retVal.AddCashReservationResult
        End Function
        
        ''' <summary>
        ''' Implements AddBatchCashReservation under a prefixed name, so the plain name on this
        ''' class is the table wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_AddBatchCashReservation(ByVal request As PelnoVik.RS_GarleNo.AddBatchCashReservationRequest) As PelnoVik.RS_GarleNo.AddBatchCashReservationResponse Implements PelnoVik.RS_GarleNo.ICashService.AddBatchCashReservation
            Return MyBase.Channel.AddBatchCashReservation(request)
        End Function
        
        ''' <summary>
        ''' A whole reservation table goes in one request, using the same table type as
        ''' ListCashReservationTrn and GetCshReserveTrnByReserveID. The table is passed ByVal and is
        ''' not returned.
        ''' </summary>
        Public Function AddBatchCashReservation(ByVal DTCashReserve As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexCashReservationTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.AddBatchCashReservationRequest = New PelnoVik.RS_GarleNo.AddBatchCashReservationRequest()
            inValue.DTCashReserve = DTCashReserve
            Dim retVal As PelnoVik.RS_GarleNo.AddBatchCashReservationResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).AddBatchCashReservation(inValue)
            Return retVal.AddBatchCashReservationResult
        End Function
        
        ''' <summary>
        ''' Implements ListCashReservationTrn for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListCashReservationTrn(ByVal request As PelnoVik.RS_GarleNo.ListCashReservationTrnRequest) As PelnoVik.RS_GarleNo.ListCashReservationTrnResponse Implements PelnoVik.RS_GarleNo.ICashService.ListCashReservationTrn
            Return MyBase.Channel.ListCashReservationTrn(request)
        End Function
        
        ''' <summary>
        ''' This filters by fund and a single reservation date. The result can be passed to
        ''' UpdateCshReserveTrn or AddBatchCashReservation without conversion.
        ''' </summary>
        Public Function ListCashReservationTrn(ByVal v_sFundCode As String, ByVal v_dtReserveDate As Date) As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexCashReservationTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.ListCashReservationTrnRequest = New PelnoVik.RS_GarleNo.ListCashReservationTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtReserveDate = v_dtReserveDate
            Dim retVal As PelnoVik.RS_GarleNo.ListCashReservationTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ListCashReservationTrn(inValue)
            Return retVal.ListCashReservationTrnResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of GetBankCharges is chosen by passing a
        ''' GetBankChargesRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBankCharges(ByVal request As PelnoVik.RS_GarleNo.GetBankChargesRequest) As PelnoVik.RS_GarleNo.GetBankChargesResponse Implements PelnoVik.RS_GarleNo.ICashService.GetBankCharges
            Return MyBase.Channel.GetBankCharges(request)
        End Function
        
        ''' <summary>
        ''' Two Doubles sit next to each other, the default bank charge and the maximum amount, so
        ''' swapping them compiles. The returned sp_CalcBankChargesDataTable is the type
        ''' UploadBankChargestoMJ takes as its first argument.
        ''' </summary>
        Public Function GetBankCharges(ByVal v_sTrnCode As String, ByVal v_dtSettleDate As Date, ByVal v_sGlobalCurr As String, ByVal v_dDFBankCharges As Double, ByVal v_dMaxAmount As Double, ByVal v_sCO_ID As String) As PelnoVik.RS_GarleNo.DsProCshBo.sp_CalcBankChargesDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetBankChargesRequest = New PelnoVik.RS_GarleNo.GetBankChargesRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_dDFBankCharges = v_dDFBankCharges
            inValue.v_dMaxAmount = v_dMaxAmount
            inValue.v_sCO_ID = v_sCO_ID
            Dim retVal As PelnoVik.RS_GarleNo.GetBankChargesResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetBankCharges(inValue)
            Return retVal.GetBankChargesResult
        End Function
        
        ''' <summary>
        ''' Implements UploadBankChargestoMJ for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadBankChargestoMJ(ByVal request As PelnoVik.RS_GarleNo.UploadBankChargestoMJRequest) As PelnoVik.RS_GarleNo.UploadBankChargestoMJResponse Implements PelnoVik.RS_GarleNo.ICashService.UploadBankChargestoMJ
            Return MyBase.Channel.UploadBankChargestoMJ(request)
        End Function
        
        ''' <summary>
        ''' This takes the charges table from GetBankCharges together with the settle date, global
        ''' currency and transaction code. These can be the same values used to fetch the table, but
        ''' nothing here checks that they match.
        ''' </summary>
        Public Function UploadBankChargestoMJ(ByVal v_DT As PelnoVik.RS_GarleNo.DsProCshBo.sp_CalcBankChargesDataTable, ByVal v_dtSettleDate As Date, ByVal v_sCompanyID As String, ByVal v_sGlobalCurr As String, ByVal v_sTrnCode As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UploadBankChargestoMJRequest = New PelnoVik.RS_GarleNo.UploadBankChargestoMJRequest()
            inValue.v_DT = v_DT
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sGlobalCurr = v_sGlobalCurr
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_GarleNo.UploadBankChargestoMJResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).UploadBankChargestoMJ(inValue)
            Return retVal.UploadBankChargestoMJResult
        End Function
        
        ''' <summary>
        ''' Implements GetCashCurrentHoldingByFundNTradeDate for request messages. The wrapper
        ''' overloads the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCashCurrentHoldingByFundNTradeDate(ByVal request As PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateRequest) As PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateResponse Implements PelnoVik.RS_GarleNo.ICashService.GetCashCurrentHoldingByFundNTradeDate
            Return MyBase.Channel.GetCashCurrentHoldingByFundNTradeDate(request)
        End Function
        
        ''' <summary>
        ''' The result is DsProGenBo.LorvoVexPositionMstHstDataTable. GetUpliftmentListing returns a
        ''' class of the same name from DsProCshBo. The two are distinct types, and rows do not move
        ''' between them without copying.
        ''' </summary>
        Public Function GetCashCurrentHoldingByFundNTradeDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexPositionMstHstDataTable
            ' Fund code and trade date are the only filters sent, and the request is built fresh
            ' for each call.
            Dim inValue As PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateRequest = New PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetCashCurrentHoldingByFundNTradeDateResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetCashCurrentHoldingByFundNTradeDate(inValue)
            Return retVal.GetCashCurrentHoldingByFundNTradeDateResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of GetFRXTrnListing is chosen by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFRXTrnListing(ByVal request As PelnoVik.RS_GarleNo.GetFRXTrnListingRequest) As PelnoVik.RS_GarleNo.GetFRXTrnListingResponse Implements PelnoVik.RS_GarleNo.ICashService.GetFRXTrnListing
            Return MyBase.Channel.GetFRXTrnListing(request)
        End Function
        
        ''' <summary>
        ''' This uses the same fund-and-trade-date arguments as
        ''' GetCashCurrentHoldingByFundNTradeDate but returns a position transaction table, not a
        ''' holding table.
        ''' </summary>
        Public Function GetFRXTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFRXTrnListingRequest = New PelnoVik.RS_GarleNo.GetFRXTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetFRXTrnListingResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetFRXTrnListing(inValue)
            Return retVal.GetFRXTrnListingResult
        End Function
        
        ''' <summary>
        ''' Implements ReverseFRXEvent for request messages, and the wrapper overloads the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseFRXEvent(ByVal request As PelnoVik.RS_GarleNo.ReverseFRXEventRequest) As PelnoVik.RS_GarleNo.ReverseFRXEventResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseFRXEvent
            Return MyBase.Channel.ReverseFRXEvent(request)
        End Function
        
        ''' <summary>
        ''' The table parameter is a plain System.Data.DataTable, so the compiler checks nothing
        ''' about its columns. The reversal accounting date and reversal date are adjacent Dates and
        ''' swap without warning.
        ''' </summary>
        Public Function ReverseFRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseFRXEventRequest = New PelnoVik.RS_GarleNo.ReverseFRXEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As PelnoVik.RS_GarleNo.ReverseFRXEventResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseFRXEvent(inValue)
            Return retVal.ReverseFRXEventResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of ReverseReverseRepoRecord is chosen by passing its
        ''' request type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseReverseRepoRecord(ByVal request As PelnoVik.RS_GarleNo.ReverseReverseRepoRecordRequest) As PelnoVik.RS_GarleNo.ReverseReverseRepoRecordResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseReverseRepoRecord
            Return MyBase.Channel.ReverseReverseRepoRecord(request)
        End Function
        
        ''' <summary>
        ''' Two Strings, the transaction ID and the facility ID, and two Booleans each sit side by
        ''' side. Any swap within a pair compiles and is sent as given.
        ''' </summary>
        Public Function ReverseReverseRepoRecord(ByVal v_sTranID As String, ByVal v_sFacilityID As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseReverseRepoRecordRequest = New PelnoVik.RS_GarleNo.ReverseReverseRepoRecordRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_sFacilityID = v_sFacilityID
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            Dim retVal As PelnoVik.RS_GarleNo.ReverseReverseRepoRecordResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseReverseRepoRecord(inValue)
            Return retVal.ReverseReverseRepoRecordResult
        End Function
        
        ''' <summary>
        ''' Implements ReverseReverseBondView for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseReverseBondView(ByVal request As PelnoVik.RS_GarleNo.ReverseReverseBondViewRequest) As PelnoVik.RS_GarleNo.ReverseReverseBondViewResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseReverseBondView
            Return MyBase.Channel.ReverseReverseBondView(request)
        End Function
        
        ''' <summary>
        ''' The fund code parameter is v_qFundCode and the two Dates are placement date then
        ''' maturity date, both copied into the request unchanged.
        ''' </summary>
        Public Function ReverseReverseBondView(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date) As PelnoVik.RS_GarleNo.DsProCshBo.sp_GetReverseRepoBondViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.ReverseReverseBondViewRequest = New PelnoVik.RS_GarleNo.ReverseReverseBondViewRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_PlacementDate = v_PlacementDate
            inValue.v_MaturityDate = v_MaturityDate
            Dim retVal As PelnoVik.RS_GarleNo.ReverseReverseBondViewResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseReverseBondView(inValue)
            Return retVal.ReverseReverseBondViewResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of ReverseRepoCreateBBBC is chosen by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseRepoCreateBBBC(ByVal request As PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCRequest) As PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseRepoCreateBBBC
            Return MyBase.Channel.ReverseRepoCreateBBBC(request)
        End Function
        
        ''' <summary>
        ''' v_sDTCol is ByRef and a plain DataTable, so the service's version of the table replaces
        ''' the caller's after the call. The two Date parameters follow the fund code.
        ''' </summary>
        Public Function ReverseRepoCreateBBBC(ByRef v_sDTCol As System.Data.DataTable, ByVal v_sqFundCode As String, ByVal v_sPlaceDate As Date, ByVal v_sMaturityDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCRequest = New PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCRequest()
            inValue.v_sDTCol = v_sDTCol
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sPlaceDate = v_sPlaceDate
            inValue.v_sMaturityDate = v_sMaturityDate
            Dim retVal As PelnoVik.RS_GarleNo.ReverseRepoCreateBBBCResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseRepoCreateBBBC(inValue)
            ' Only a completed reply updates the caller's variable. After an exception the caller
            ' still holds the table it passed.
            v_sDTCol = retVal.v_sDTCol
            Return retVal.ReverseRepoCreateBBBCResult
        End Function
        
        ''' <summary>
        ''' Implements ReverseRepoUpdateThreshold under a prefixed name. The plain name on this
        ''' class is the single-table wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_ReverseRepoUpdateThreshold(ByVal request As PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdRequest) As PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseRepoUpdateThreshold
            Return MyBase.Channel.ReverseRepoUpdateThreshold(request)
        End Function
        
        ''' <summary>
        ''' Unlike ReverseRepoCreateBBBC, the table here is ByVal, so changes made by the service
        ''' are not written back to the caller.
        ''' </summary>
        Public Function ReverseRepoUpdateThreshold(ByVal v_sDTCol As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdRequest = New PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdRequest()
            inValue.v_sDTCol = v_sDTCol
            Dim retVal As PelnoVik.RS_GarleNo.ReverseRepoUpdateThresholdResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseRepoUpdateThreshold(inValue)
            Return retVal.ReverseRepoUpdateThresholdResult
        End Function
        
        ''' <summary>
        ''' Implements GetMarginByEditqEventTrxID under a prefixed name, so the plain name on this
        ''' class is the String wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_GetMarginByEditqEventTrxID(ByVal request As PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDRequest) As PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDResponse Implements PelnoVik.RS_GarleNo.ICashService.GetMarginByEditqEventTrxID
            Return MyBase.Channel.GetMarginByEditqEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' The result is the DsProCshBo position transaction table, the same type
        ''' GetTransactionbyqEventTrxID returns. It is distinct from the DsProGenBo table of the
        ''' same name.
        ''' </summary>
        Public Function GetMarginByEditqEventTrxID(ByVal v_qTrnID As String) As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDRequest = New PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDRequest()
            inValue.v_qTrnID = v_qTrnID
            Dim retVal As PelnoVik.RS_GarleNo.GetMarginByEditqEventTrxIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetMarginByEditqEventTrxID(inValue)
            Return retVal.GetMarginByEditqEventTrxIDResult
        End Function
        
        ''' <summary>
        ''' Implements GetPositionTrnByqTrnCodeqMasterID for request messages, and the wrapper
        ''' overloads the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPositionTrnByqTrnCodeqMasterID(ByVal request As PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDRequest) As PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDResponse Implements PelnoVik.RS_GarleNo.ICashService.GetPositionTrnByqTrnCodeqMasterID
            Return MyBase.Channel.GetPositionTrnByqTrnCodeqMasterID(request)
        End Function
        
        ''' <summary>
        ''' The result is DsProGenBo.LorvoVexPositionTrnDataTable, unlike the DsProCshBo table of the
        ''' same name from the margin lookups. Both arguments are Strings, so the order transaction
        ''' ID then master ID must hold.
        ''' </summary>
        Public Function GetPositionTrnByqTrnCodeqMasterID(ByVal v_qTrnID As String, ByVal v_qMasterID As String) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexPositionTrnDataTable
            ' Both IDs go into the request fields of the same names. No call of this method shares
            ' state with an earlier one.
            Dim inValue As PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDRequest = New PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDRequest()
            inValue.v_qTrnID = v_qTrnID
            inValue.v_qMasterID = v_qMasterID
            Dim retVal As PelnoVik.RS_GarleNo.GetPositionTrnByqTrnCodeqMasterIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetPositionTrnByqTrnCodeqMasterID(inValue)
            Return retVal.GetPositionTrnByqTrnCodeqMasterIDResult
        End Function
        
        ''' <summary>
        ''' Implements GetMarginByqFacilityID under a prefixed name. The plain name is the String
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_GetMarginByqFacilityID(ByVal request As PelnoVik.RS_GarleNo.GetMarginByqFacilityIDRequest) As PelnoVik.RS_GarleNo.GetMarginByqFacilityIDResponse Implements PelnoVik.RS_GarleNo.ICashService.GetMarginByqFacilityID
            Return MyBase.Channel.GetMarginByqFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other margin lookup, this returns a manual journal table from DsProGenBo. Its
        ''' rows do not share a type with GetMarginByEditqEventTrxID's result.
        ''' </summary>
        Public Function GetMarginByqFacilityID(ByVal v_qFacID As String) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexManualJournalTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetMarginByqFacilityIDRequest = New PelnoVik.RS_GarleNo.GetMarginByqFacilityIDRequest()
            inValue.v_qFacID = v_qFacID
            Dim retVal As PelnoVik.RS_GarleNo.GetMarginByqFacilityIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetMarginByqFacilityID(inValue)
            Return retVal.GetMarginByqFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Implements ReverseMargin under a prefixed name, so the plain name on this class is the
        ''' Boolean wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_ReverseMargin(ByVal request As PelnoVik.RS_GarleNo.ReverseMarginRequest) As PelnoVik.RS_GarleNo.ReverseMarginResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseMargin
            Return MyBase.Channel.ReverseMargin(request)
        End Function
        
        ''' <summary>
        ''' This reverses by event ID. ReverseMarginByFacilityID takes a facility ID instead, and
        ''' since both IDs are Strings, the compiler will not catch a call to the wrong one.
        ''' </summary>
        Public Function ReverseMargin(ByVal v_EventID As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseMarginRequest = New PelnoVik.RS_GarleNo.ReverseMarginRequest()
            inValue.v_EventID = v_EventID
            Dim retVal As PelnoVik.RS_GarleNo.ReverseMarginResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseMargin(inValue)
            Return retVal.ReverseMarginResult
        End Function
        
        ''' <summary>
        ''' Implements ReverseMarginByFacilityID under a prefixed name, and the plain name is the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_ReverseMarginByFacilityID(ByVal request As PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDRequest) As PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDResponse Implements PelnoVik.RS_GarleNo.ICashService.ReverseMarginByFacilityID
            Return MyBase.Channel.ReverseMarginByFacilityID(request)
        End Function
        
        ''' <summary>
        ''' The facility ID is the only input, and it is sent unchanged.
        ''' </summary>
        Public Function ReverseMarginByFacilityID(ByVal v_qFacilityID As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDRequest = New PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDRequest()
            inValue.v_qFacilityID = v_qFacilityID
            Dim retVal As PelnoVik.RS_GarleNo.ReverseMarginByFacilityIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).ReverseMarginByFacilityID(inValue)
            Return retVal.ReverseMarginByFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Implements GetUpliftmentListing for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUpliftmentListing(ByVal request As PelnoVik.RS_GarleNo.GetUpliftmentListingRequest) As PelnoVik.RS_GarleNo.GetUpliftmentListingResponse Implements PelnoVik.RS_GarleNo.ICashService.GetUpliftmentListing
            Return MyBase.Channel.GetUpliftmentListing(request)
        End Function
        
        ''' <summary>
        ''' The premature date and last maturity date are adjacent Dates and swap without warning.
        ''' The result is the DsProCshBo holding table.
        ''' </summary>
        Public Function GetUpliftmentListing(ByVal v_FundCode As String, ByVal v_sPrematureDate As Date, ByVal v_sLastMaturityDate As Date) As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetUpliftmentListingRequest = New PelnoVik.RS_GarleNo.GetUpliftmentListingRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_sPrematureDate = v_sPrematureDate
            inValue.v_sLastMaturityDate = v_sLastMaturityDate
            Dim retVal As PelnoVik.RS_GarleNo.GetUpliftmentListingResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetUpliftmentListing(inValue)
            Return retVal.GetUpliftmentListingResult
        End Function
        
        ''' <summary>
        ''' Implements GetTransactionbyqEventTrxID under a prefixed name. The plain name on this
        ''' class is the String wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_GetTransactionbyqEventTrxID(ByVal request As PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDRequest) As PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDResponse Implements PelnoVik.RS_GarleNo.ICashService.GetTransactionbyqEventTrxID
            Return MyBase.Channel.GetTransactionbyqEventTrxID(request)
        End Function
        
        ''' <summary>
        ''' This returns the same DsProCshBo position transaction type as
        ''' GetMarginByEditqEventTrxID, so results of the two calls can be handled by the same code.
        ''' </summary>
        Public Function GetTransactionbyqEventTrxID(ByVal v_sqEventTrxID As String) As PelnoVik.RS_GarleNo.DsProCshBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDRequest = New PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            Dim retVal As PelnoVik.RS_GarleNo.GetTransactionbyqEventTrxIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetTransactionbyqEventTrxID(inValue)
            Return retVal.GetTransactionbyqEventTrxIDResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFacilityTrn under a prefixed name, with the plain name left for the Sub
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_UpdateFacilityTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateFacilityTrnRequest) As PelnoVik.RS_GarleNo.UpdateFacilityTrnResponse Implements PelnoVik.RS_GarleNo.ICashService.UpdateFacilityTrn
            Return MyBase.Channel.UpdateFacilityTrn(request)
        End Function
        
        ''' <summary>
        ''' The facility table is the type GetFacilitybyFacilityID returns, so a fetched table can
        ''' be edited and sent back here.
        ''' </summary>
        Public Sub UpdateFacilityTrn(ByVal v_DT As PelnoVik.RS_GarleNo.DsProCshBo.BoCshFacilityTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFacilityTrnRequest = New PelnoVik.RS_GarleNo.UpdateFacilityTrnRequest()
            inValue.v_DT = v_DT
            ' The response is discarded because the operation returns no value. Only an exception
            ' signals failure.
            Dim retVal As PelnoVik.RS_GarleNo.UpdateFacilityTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).UpdateFacilityTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetFacilitybyFacilityID under a prefixed name. The plain name is the String
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_ICashService_GetFacilitybyFacilityID(ByVal request As PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDRequest) As PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDResponse Implements PelnoVik.RS_GarleNo.ICashService.GetFacilitybyFacilityID
            Return MyBase.Channel.GetFacilitybyFacilityID(request)
        End Function
        
        ''' <summary>
        ''' This returns BoCshFacilityTrnDataTable, the type UpdateFacilityTrn accepts.
        ''' </summary>
        Public Function GetFacilitybyFacilityID(ByVal v_sqFacilityID As String) As PelnoVik.RS_GarleNo.DsProCshBo.BoCshFacilityTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDRequest = New PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDRequest()
            inValue.v_sqFacilityID = v_sqFacilityID
            Dim retVal As PelnoVik.RS_GarleNo.GetFacilitybyFacilityIDResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetFacilitybyFacilityID(inValue)
            Return retVal.GetFacilitybyFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Implements GetCshMaturityForNorrotor for request messages, and the wrapper overloads the
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCshMaturityForNorrotor(ByVal request As PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorRequest) As PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorResponse Implements PelnoVik.RS_GarleNo.ICashService.GetCshMaturityForNorrotor
            Return MyBase.Channel.GetCshMaturityForNorrotor(request)
        End Function
        
        ''' <summary>
        ''' The unit face value and interest rate are adjacent Doubles, and the trade date and
        ''' maturity date are adjacent Dates. Either pair swaps silently. Despite the v_s prefix
        ''' these parameters are not Strings.
        ''' </summary>
        Public Function GetCshMaturityForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sTradeDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sInterestRate As Double, ByVal v_sCurrency As String) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorRequest = New PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTradeDate = v_sTradeDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sInterestRate = v_sInterestRate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetCshMaturityForNorrotorResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetCshMaturityForNorrotor(inValue)
            Return retVal.GetCshMaturityForNorrotorResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of GetCshHoldingForNorrotor is chosen by argument type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCshHoldingForNorrotor(ByVal request As PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorRequest) As PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorResponse Implements PelnoVik.RS_GarleNo.ICashService.GetCshHoldingForNorrotor
            Return MyBase.Channel.GetCshHoldingForNorrotor(request)
        End Function
        
        ''' <summary>
        ''' This matches GetCshMaturityForNorrotor's argument shape, but no currency is sent, and the
        ''' result is a holding table, not a position table.
        ''' </summary>
        Public Function GetCshHoldingForNorrotor(ByVal v_sFundCode As String, ByVal v_sCPCode As String, ByVal v_sPurchaseDate As Date, ByVal v_sMaturityDate As Date, ByVal v_sUnitFaceValue As Double, ByVal v_sRate As Double) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexPositionMstHstDataTable
            ' Six fields are filled, one per argument. Unlike GetCshMaturityForNorrotor, no
            ' currency field is set on this request.
            Dim inValue As PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorRequest = New PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPurchaseDate = v_sPurchaseDate
            inValue.v_sMaturityDate = v_sMaturityDate
            inValue.v_sUnitFaceValue = v_sUnitFaceValue
            inValue.v_sRate = v_sRate
            Dim retVal As PelnoVik.RS_GarleNo.GetCshHoldingForNorrotorResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetCshHoldingForNorrotor(inValue)
            Return retVal.GetCshHoldingForNorrotorResult
        End Function
        
        ''' <summary>
        ''' Implements GetPositionTrnbyTrnCodeFundCodeTradeDate for request messages, and the
        ''' wrapper overloads the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal request As PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest) As PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse Implements PelnoVik.RS_GarleNo.ICashService.GetPositionTrnbyTrnCodeFundCodeTradeDate
            Return MyBase.Channel.GetPositionTrnbyTrnCodeFundCodeTradeDate(request)
        End Function
        
        ''' <summary>
        ''' The parameter order is fund code, then transaction code, then trade date. That is not
        ''' the order of the method's name. Both codes are Strings, so following the name's order
        ''' compiles and sends the values to the wrong fields.
        ''' </summary>
        Public Function GetPositionTrnbyTrnCodeFundCodeTradeDate(ByVal v_sFundCode As String, ByVal v_sTrnCode As String, ByVal v_sTradeDate As Date) As PelnoVik.RS_GarleNo.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest = New PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sTradeDate = v_sTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetPositionTrnbyTrnCodeFundCodeTradeDateResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).GetPositionTrnbyTrnCodeFundCodeTradeDate(inValue)
            Return retVal.GetPositionTrnbyTrnCodeFundCodeTradeDateResult
        End Function
        
        ''' <summary>
        ''' Implements SellBA for request messages, and the wrapper overloads the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SellBA(ByVal request As PelnoVik.RS_GarleNo.SellBARequest) As PelnoVik.RS_GarleNo.SellBAResponse Implements PelnoVik.RS_GarleNo.ICashService.SellBA
            Return MyBase.Channel.SellBA(request)
        End Function
        
        ''' <summary>
        ''' The sell date and value date are both Dates, and the counterparty and stock codes are
        ''' both Strings. Either pair can be swapped without a compile error, and the values are
        ''' sent exactly as given.
        ''' </summary>
        Public Function SellBA(ByVal v_EventID As String, ByVal v_sSellDate As Date, ByVal v_sSellRate As Double, ByVal v_sValueDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.SellBARequest = New PelnoVik.RS_GarleNo.SellBARequest()
            inValue.v_EventID = v_EventID
            inValue.v_sSellDate = v_sSellDate
            inValue.v_sSellRate = v_sSellRate
            inValue.v_sValueDate = v_sValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_GarleNo.SellBAResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).SellBA(inValue)
            Return retVal.SellBAResult
        End Function
        
        ''' <summary>
        ''' This request-message overload of CancelCashReservation is chosen by passing its request
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CancelCashReservation(ByVal request As PelnoVik.RS_GarleNo.CancelCashReservationRequest) As PelnoVik.RS_GarleNo.CancelCashReservationResponse Implements PelnoVik.RS_GarleNo.ICashService.CancelCashReservation
            Return MyBase.Channel.CancelCashReservation(request)
        End Function
        
        ''' <summary>
        ''' The table is a plain DataTable sent ByVal. Only the error message is ByRef. Its current
        ''' value goes out with the request, and the service's value replaces it afterwards.
        ''' </summary>
        Public Function CancelCashReservation(ByVal v_sDT As System.Data.DataTable, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.CancelCashReservationRequest = New PelnoVik.RS_GarleNo.CancelCashReservationRequest()
            inValue.v_sDT = v_sDT
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_GarleNo.CancelCashReservationResponse = CType(Me,PelnoVik.RS_GarleNo.ICashService).CancelCashReservation(inValue)
            ' This runs only when a reply arrives, so after an exception v_sErrMsg still holds the
            ' text the caller passed. Read it together with the Boolean result.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.CancelCashReservationResult
        End Function
    End Class
End Namespace
