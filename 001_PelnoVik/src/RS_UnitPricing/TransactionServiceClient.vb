' A client proxy for a remote transaction service, used over a WCF channel. It covers equity
' deals, corporate events, securities-lending records, handling-fee tables, trading-loss rows and
' upload checks. Most operations come as a pair of members. One implements the service contract
' and hands a request message object straight to the base class channel. The other is a public
' overload that copies loose arguments into a new request, calls the contract member through an
' interface cast, and unwraps the result from the response. ByRef arguments on those overloads
' make a round trip: their current value goes out in the request and is then overwritten from the
' response.
Namespace RS_UnitPricing
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every member here, so to see what is being
    ''' sent, break in the caller or watch the request object rather than stepping in. The class
    ''' both inherits ClientBase over ITransactionService and implements that same interface. That
    ''' is what lets each loose-argument overload cast Me to the interface and reach the matching
    ''' message-object member, which in turn calls the base class Channel. The class declares no
    ''' fields; all connection state lives in the base class and is fixed by whichever constructor
    ''' ran.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TransactionServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_UnitPricing.ITransactionService)
        Implements PelnoVik.RS_UnitPricing.ITransactionService
        
        ''' <summary>
        ''' Takes binding, address and behaviors from the client endpoint configured for
        ''' ITransactionService in the application configuration file. The base constructor throws
        ''' InvalidOperationException when no endpoint for the contract is configured or when more
        ''' than one is, so use a named-endpoint constructor once a second endpoint is added.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of a client endpoint element for this contract.
        ''' Binding, address and behaviors all come from that element, so moving to another server
        ''' is a configuration change, not a code change.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint element but replaces its address
        ''' with this string. The string is turned into an EndpointAddress by the base class, so it
        ''' must parse as an absolute URI or construction throws before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, except the caller supplies a ready EndpointAddress. That object
        ''' can also carry an identity or address headers, which a bare string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely: binding and address both come from code. Timeouts,
        ''' security and message size quotas are whatever the Binding object holds when it is passed
        ''' in. Defaults apply to anything left unset, and that matters for the DataTable results
        ''' below, which can exceed a small default quota.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides the message-object form from IntelliSense by default, but
        ''' it stays public and callable. It forwards the request unchanged to the base Channel,
        ''' which opens the client on first use. A transport error, timeout or service fault
        ''' surfaces here as an exception rather than as a value in the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EqtDeal(ByVal request As PelnoVik.RS_UnitPricing.EqtDealRequest) As PelnoVik.RS_UnitPricing.EqtDealResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.EqtDeal
            Return MyBase.Channel.EqtDeal(request)
        End Function
        
        ''' <summary>
        ''' Copies all thirty-three arguments one-to-one into an EqtDealRequest and sends it. It
        ''' then writes the response's error text back into v_sErrMsg and returns the response's
        ''' Boolean result. v_sErrMsg is ByRef and sits between v_Status and v_sSellMasterID, so
        ''' callers must pass a variable in exactly that position. Many neighbouring parameters
        ''' share the Double type (the fee run from v_BrokerageFee to v_CustodianFeeCC is ten
        ''' Doubles), so a transposed pair compiles silently. Named arguments at the call site avoid
        ''' that.
        ''' </summary>
        Public Function EqtDeal(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_VATF As Double, ByVal v_SalesTax As Double, ByVal v_TransactionLevy As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, ByVal v_Status As String, ByRef v_sErrMsg As String, ByVal v_sSellMasterID As String) As Boolean
            ' A new request object is built on every call, so no field from an earlier call can
            ' carry over into this one.
            Dim inValue As PelnoVik.RS_UnitPricing.EqtDealRequest = New PelnoVik.RS_UnitPricing.EqtDealRequest()
            inValue.v_Delete = v_Delete
            inValue.v_qTrnCode = v_qTrnCode
            inValue.v_qEventTrxID = v_qEventTrxID
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qCPCode = v_qCPCode
            inValue.v_CustodianCode = v_CustodianCode
            inValue.v_UnitFaceValue = v_UnitFaceValue
            inValue.v_TranPrice = v_TranPrice
            inValue.v_WSPrice = v_WSPrice
            inValue.v_WSProfit = v_WSProfit
            inValue.v_WSSettledValue = v_WSSettledValue
            inValue.v_SCGrossProceed = v_SCGrossProceed
            inValue.v_SCNetProceed = v_SCNetProceed
            inValue.v_MarriedDeal = v_MarriedDeal
            ' The three Date arguments are value types and cannot be left empty. A caller that
            ' passes Nothing for one of them sends Date.MinValue, not an absent value.
            inValue.v_TradeDate = v_TradeDate
            inValue.v_PayDate = v_PayDate
            inValue.v_AccDate = v_AccDate
            inValue.v_BrokerageFee = v_BrokerageFee
            inValue.v_ClearingFee = v_ClearingFee
            inValue.v_StampDuty = v_StampDuty
            inValue.v_OtherFee = v_OtherFee
            inValue.v_VAT = v_VAT
            inValue.v_VATF = v_VATF
            inValue.v_SalesTax = v_SalesTax
            inValue.v_TransactionLevy = v_TransactionLevy
            inValue.v_GSTRevCharge = v_GSTRevCharge
            inValue.v_CustodianFeeCC = v_CustodianFeeCC
            inValue.v_SettCurrency = v_SettCurrency
            inValue.v_ExchgRateSF = v_ExchgRateSF
            inValue.v_Status = v_Status
            ' The caller's current error text is sent as well, so a variable reused from an
            ' earlier call carries that call's message to the service unless it is reset first.
            inValue.v_sErrMsg = v_sErrMsg
            inValue.v_sSellMasterID = v_sSellMasterID
            ' The cast routes the call to the EqtDeal(request) member above, which is what reaches
            ' the Channel. The response object is used only to read back the two fields below.
            Dim retVal As PelnoVik.RS_UnitPricing.EqtDealResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).EqtDeal(inValue)
            ' The caller's variable is overwritten even when the deal succeeds, so it ends up
            ' holding whatever the response carries, including Nothing. If the call throws, this
            ' line never runs and the variable keeps its old value.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.EqtDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateEqtTransaction(ByVal request As PelnoVik.RS_UnitPricing.UpdateEqtTransactionRequest) As PelnoVik.RS_UnitPricing.UpdateEqtTransactionResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateEqtTransaction
            Return MyBase.Channel.UpdateEqtTransaction(request)
        End Function
        
        ''' <summary>
        ''' Fifty-seven positional ByVal arguments go into one UpdateEqtTransactionRequest. Long
        ''' runs share a type: the fee Doubles from v_dSCBrokerageFee to v_dGSTRevCharge, and the
        ''' three Integers v_iRoundDecPoint, v_iRoundOpt and v_iTBasis, so a swapped pair still
        ''' compiles. Nothing is written back to the caller; the String result is the only output.
        ''' The Date arguments follow the same rule as in EqtDeal: Nothing sends Date.MinValue.
        ''' </summary>
        Public Function UpdateEqtTransaction(ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, ByVal v_dSCNetProceed As Double, ByVal v_sCouterPartyCode As String, ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_dOtherFee As Double, ByVal v_dGSTRevCharge As Double, ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double, ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dRatio As Double, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double, ByVal v_dTEDividendRate As Double, ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer, ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dVAT As Double, ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String, ByVal v_sSourceMasterID As String, ByVal v_bSkipRollEQT As Boolean, ByVal v_sParcelID As String, ByVal v_dFCCustodianFee As Double, ByVal v_sCustCurrency As String, ByVal v_sBankAccNo As String) As String
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateEqtTransactionRequest = New PelnoVik.RS_UnitPricing.UpdateEqtTransactionRequest()
            ' Fields are assigned in declaration order, so when a parameter is added to the
            ' operation it needs both a new parameter here and a matching assignment. A parameter
            ' without an assignment is silently sent with its type's default value.
            inValue.v_sTrnID = v_sTrnID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dTrnExchangeRate = v_dTrnExchangeRate
            inValue.v_dTrnUnitFaceValue = v_dTrnUnitFaceValue
            inValue.v_dSCNetProceed = v_dSCNetProceed
            inValue.v_sCouterPartyCode = v_sCouterPartyCode
            inValue.v_dSCBrokerageFee = v_dSCBrokerageFee
            inValue.v_dSCClearingFee = v_dSCClearingFee
            inValue.v_dSCStampDuty = v_dSCStampDuty
            inValue.v_dOtherFee = v_dOtherFee
            inValue.v_dGSTRevCharge = v_dGSTRevCharge
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_dSCCustodianFee = v_dSCCustodianFee
            inValue.v_dtSettlementDate = v_dtSettlementDate
            inValue.v_sMarriedDeal = v_sMarriedDeal
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dRatio = v_dRatio
            inValue.v_sEntStockCode = v_sEntStockCode
            inValue.v_sEntStockName = v_sEntStockName
            inValue.v_sEntStockDesc = v_sEntStockDesc
            inValue.v_dExercisePrice = v_dExercisePrice
            inValue.v_dTaxDividendRate = v_dTaxDividendRate
            inValue.v_dTEDividendRate = v_dTEDividendRate
            inValue.v_dTaxRate = v_dTaxRate
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_iRoundDecPoint = v_iRoundDecPoint
            inValue.v_iRoundOpt = v_iRoundOpt
            inValue.v_iTBasis = v_iTBasis
            inValue.v_bManualCal = v_bManualCal
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dVAT = v_dVAT
            inValue.v_dVATF = v_dVATF
            inValue.v_dSalesTax = v_dSalesTax
            inValue.v_dTransactionLevy = v_dTransactionLevy
            inValue.v_dOthDivFeeRate = v_dOthDivFeeRate
            inValue.v_dReinvestPrice = v_dReinvestPrice
            inValue.v_dtReinvestDate = v_dtReinvestDate
            inValue.v_sSettleCurr = v_sSettleCurr
            inValue.v_iByGrossProceed = v_iByGrossProceed
            inValue.v_sSourceCode = v_sSourceCode
            inValue.v_sSourceMasterID = v_sSourceMasterID
            inValue.v_bSkipRollEQT = v_bSkipRollEQT
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dFCCustodianFee = v_dFCCustodianFee
            inValue.v_sCustCurrency = v_sCustCurrency
            inValue.v_sBankAccNo = v_sBankAccNo
            ' Only UpdateEqtTransactionResult is read from the response; any other fields the
            ' response type holds are dropped.
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateEqtTransactionResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateEqtTransaction(inValue)
            Return retVal.UpdateEqtTransactionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TransferGridViewTable(ByVal request As PelnoVik.RS_UnitPricing.TransferGridViewTableRequest) As PelnoVik.RS_UnitPricing.TransferGridViewTableResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.TransferGridViewTable
            Return MyBase.Channel.TransferGridViewTable(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole DataTable together with twenty header values and returns an Integer
        ''' result. s_ErrMsg is the last parameter and makes the same round trip as the error text
        ''' in EqtDeal. The table is serialized into the message, and a DataTable whose TableName
        ''' has not been set cannot be serialized, so the call fails before anything reaches the
        ''' service.
        ''' </summary>
        Public Function TransferGridViewTable(ByVal dtGridView As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettlementDate As Date, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_sDealerKeyInBy As String, ByVal v_dtAccDate As Date, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dtMaturityDate As Date, ByVal v_iTBasis As Integer, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_sEvtID As String, ByVal v_iByGrossProceed As Integer, ByRef s_ErrMsg As String) As Integer
            Dim inValue As PelnoVik.RS_UnitPricing.TransferGridViewTableRequest = New PelnoVik.RS_UnitPricing.TransferGridViewTableRequest()
            inValue.dtGridView = dtGridView
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettlementDate = v_dtSettlementDate
            inValue.v_dTranPrice = v_dTranPrice
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sEntStockCode = v_sEntStockCode
            inValue.v_sEntStockName = v_sEntStockName
            inValue.v_sEntStockDesc = v_sEntStockDesc
            inValue.v_dExercisePrice = v_dExercisePrice
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_iTBasis = v_iTBasis
            inValue.v_dReinvestPrice = v_dReinvestPrice
            inValue.v_dtReinvestDate = v_dtReinvestDate
            inValue.v_sSettleCurr = v_sSettleCurr
            inValue.v_sEvtID = v_sEvtID
            inValue.v_iByGrossProceed = v_iByGrossProceed
            ' The caller's existing text goes out in the request; the returned text then replaces
            ' it below, and that only happens once the call has returned without throwing.
            inValue.s_ErrMsg = s_ErrMsg
            Dim retVal As PelnoVik.RS_UnitPricing.TransferGridViewTableResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).TransferGridViewTable(inValue)
            s_ErrMsg = retVal.s_ErrMsg
            Return retVal.TransferGridViewTableResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollEQTCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.RollEQTCorpEvtRequest) As PelnoVik.RS_UnitPricing.RollEQTCorpEvtResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.RollEQTCorpEvt
            Return MyBase.Channel.RollEQTCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub, but the contract member returns a RollEQTCorpEvtResponse, so the
        ''' operation is request-reply, not one-way. The caller still blocks until the reply
        ''' arrives, and a service fault still raises an exception here. v_bManAccDate and
        ''' v_bManualCal are adjacent Booleans, so swapping them compiles.
        ''' </summary>
        Public Sub RollEQTCorpEvt(ByVal v_sEvtDecID As String, ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sEntStockCode As String, ByVal v_bManAccDate As Boolean, ByVal v_bManualCal As Boolean)
            Dim inValue As PelnoVik.RS_UnitPricing.RollEQTCorpEvtRequest = New PelnoVik.RS_UnitPricing.RollEQTCorpEvtRequest()
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sEntStockCode = v_sEntStockCode
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_bManualCal = v_bManualCal
            ' The response is discarded; nothing from it reaches the caller.
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).RollEQTCorpEvt(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranByUTAccPayDate(ByVal request As PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateRequest) As PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTranByUTAccPayDate
            Return MyBase.Channel.GetTranByUTAccPayDate(request)
        End Function
        
        ''' <summary>
        ''' Two Dates with v_dtValDate first and v_dtLstValDate second; a swap compiles. The result
        ''' is the typed v_LorvoVexPositionTrnDataTable from DsProGenBo, read straight from the
        ''' response field.
        ''' </summary>
        Public Function GetTranByUTAccPayDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As PelnoVik.RS_UnitPricing.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateRequest = New PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstValDate = v_dtLstValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetTranByUTAccPayDateResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTranByUTAccPayDate(inValue)
            Return retVal.GetTranByUTAccPayDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTTBBy2SpecDate(ByVal request As PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateRequest) As PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetUTTBBy2SpecDate
            Return MyBase.Channel.GetUTTBBy2SpecDate(request)
        End Function
        
        ''' <summary>
        ''' Same two Date parameters in the same order as GetTranByUTAccPayDate. It returns a
        ''' different typed table, v_LorvoVexDailyTBMstDataTable, so the two results cannot be
        ''' merged or swapped without conversion.
        ''' </summary>
        Public Function GetUTTBBy2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As PelnoVik.RS_UnitPricing.DsProGenBo.v_LorvoVexDailyTBMstDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateRequest = New PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstValDate = v_dtLstValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUTTBBy2SpecDateResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetUTTBBy2SpecDate(inValue)
            Return retVal.GetUTTBBy2SpecDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEvtDeclareIDLookUp(ByVal request As PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpRequest) As PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetEvtDeclareIDLookUp
            Return MyBase.Channel.GetEvtDeclareIDLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is declared String, not Integer, and is passed through as text without any
        ''' conversion or range check on this side.
        ''' </summary>
        Public Function GetEvtDeclareIDLookUp(ByVal v_EvtDeclareID As String, ByVal v_sSelectTop As String) As PelnoVik.RS_UnitPricing.DsProEqtBo.pBoEqtEvtDeclareTrnLookUpDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpRequest = New PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpRequest()
            inValue.v_EvtDeclareID = v_EvtDeclareID
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_UnitPricing.GetEvtDeclareIDLookUpResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetEvtDeclareIDLookUp(inValue)
            Return retVal.GetEvtDeclareIDLookUpResult
        End Function
        
        ''' <summary>
        ''' The contract member GetEvtDeclareTrnByID is implemented under this longer name. Code
        ''' typed as TransactionServiceClient therefore sees only the String overload below under
        ''' the short name. Code typed as ITransactionService reaches this member as
        ''' GetEvtDeclareTrnByID, and that is the path the overload takes through its cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetEvtDeclareTrnByID(ByVal request As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDRequest) As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetEvtDeclareTrnByID
            Return MyBase.Channel.GetEvtDeclareTrnByID(request)
        End Function
        
        ''' <summary>
        ''' Returns BoEqtEvtDeclareTrnDataTable, the same type that UpdateEqtCorpEvt accepts and
        ''' that GetBoEqtEvtDeclareTrnByExeDate returns. A table read here can therefore be edited
        ''' and handed to UpdateEqtCorpEvt without conversion.
        ''' </summary>
        Public Function GetEvtDeclareTrnByID(ByVal v_sEvtdeclareID As String) As PelnoVik.RS_UnitPricing.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDRequest = New PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDRequest()
            inValue.v_sEvtdeclareID = v_sEvtdeclareID
            Dim retVal As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnByIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetEvtDeclareTrnByID(inValue)
            Return retVal.GetEvtDeclareTrnByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEvtDeclareTrnListNStatus(ByVal request As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusRequest) As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetEvtDeclareTrnListNStatus
            Return MyBase.Channel.GetEvtDeclareTrnListNStatus(request)
        End Function
        
        ''' <summary>
        ''' v_iCycle is an Integer also passed by GenerateCorpEvt. v_dtExeDate is a value-type Date,
        ''' so Nothing sends Date.MinValue.
        ''' </summary>
        Public Function GetEvtDeclareTrnListNStatus(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer) As PelnoVik.RS_UnitPricing.DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusRequest = New PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusRequest()
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_UnitPricing.GetEvtDeclareTrnListNStatusResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetEvtDeclareTrnListNStatus(inValue)
            Return retVal.GetEvtDeclareTrnListNStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurEqtCorpList(ByVal request As PelnoVik.RS_UnitPricing.GetCurEqtCorpListRequest) As PelnoVik.RS_UnitPricing.GetCurEqtCorpListResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetCurEqtCorpList
            Return MyBase.Channel.GetCurEqtCorpList(request)
        End Function
        
        ''' <summary>
        ''' The Boolean comes first, then a Date and two Strings, and the Strings are in
        ''' stock-then-rights order. The result type is
        ''' pLorvoVexPositionMstHstSelectCurCorpDataTable, which differs from the
        ''' LorvoVexPositionMstHstDataTable that GetMstSBLByStock returns.
        ''' </summary>
        Public Function GetCurEqtCorpList(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String, ByVal v_sRightsCode As String) As PelnoVik.RS_UnitPricing.DsProGenBo.pLorvoVexPositionMstHstSelectCurCorpDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetCurEqtCorpListRequest = New PelnoVik.RS_UnitPricing.GetCurEqtCorpListRequest()
            inValue.v_bMstHolding = v_bMstHolding
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sRightsCode = v_sRightsCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetCurEqtCorpListResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetCurEqtCorpList(inValue)
            Return retVal.GetCurEqtCorpListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAfterCorpEvtList(ByVal request As PelnoVik.RS_UnitPricing.GetAfterCorpEvtListRequest) As PelnoVik.RS_UnitPricing.GetAfterCorpEvtListResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetAfterCorpEvtList
            Return MyBase.Channel.GetAfterCorpEvtList(request)
        End Function
        
        ''' <summary>
        ''' Nineteen arguments with an untyped DataTable result, so callers must read its columns by
        ''' name or index. v_dRatio is Decimal here, while every other number in this signature is
        ''' Double or Integer; a Double passed to it is converted implicitly and may lose precision.
        ''' The rounding Integer is named v_iRoundOption here but v_iRoundOpt in
        ''' UpdateEqtTransaction, and the entitlement code is v_sEntStokCode as spelled.
        ''' </summary>
        Public Function GetAfterCorpEvtList(ByVal v_sStockCode As String, ByVal v_sEntStokCode As String, ByVal v_sTrnCode As String, ByVal v_dtExDate As Date, ByVal v_dExePrice As Double, ByVal v_dRatio As Decimal, ByVal v_dTaxableRate As Double, ByVal v_dTaxExemptRate As Double, ByVal v_dTaxRate As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOption As Integer, ByVal v_iTBasis As Integer, ByVal v_bLiveMode As Boolean, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurr As String, ByVal v_iByGrossProceed As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetAfterCorpEvtListRequest = New PelnoVik.RS_UnitPricing.GetAfterCorpEvtListRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sEntStokCode = v_sEntStokCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtExDate = v_dtExDate
            inValue.v_dExePrice = v_dExePrice
            inValue.v_dRatio = v_dRatio
            inValue.v_dTaxableRate = v_dTaxableRate
            inValue.v_dTaxExemptRate = v_dTaxExemptRate
            inValue.v_dTaxRate = v_dTaxRate
            inValue.v_iRoundDecPoint = v_iRoundDecPoint
            inValue.v_iRoundOption = v_iRoundOption
            inValue.v_iTBasis = v_iTBasis
            inValue.v_bLiveMode = v_bLiveMode
            inValue.v_dOthDivFeeRate = v_dOthDivFeeRate
            inValue.v_dReinvestPrice = v_dReinvestPrice
            inValue.v_dtReinvestDate = v_dtReinvestDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_iByGrossProceed = v_iByGrossProceed
            Dim retVal As PelnoVik.RS_UnitPricing.GetAfterCorpEvtListResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetAfterCorpEvtList(inValue)
            Return retVal.GetAfterCorpEvtListResult
        End Function
        
        ''' <summary>
        ''' One of the few members with no request or response message. The five Decimal and Integer
        ''' arguments go directly to the channel as the contract declares them, and the Decimal
        ''' result comes straight back. Because it has only one member, it is not hidden by
        ''' EditorBrowsable and needs no interface cast.
        ''' </summary>
        Public Function CalRatio(ByVal v_iRatioType As Integer, ByVal v_dOldUnit1 As Decimal, ByVal v_dNewBonusUnit As Decimal, ByVal v_dOldUnit2 As Decimal, ByVal v_dTotalUnit As Decimal) As Decimal Implements PelnoVik.RS_UnitPricing.ITransactionService.CalRatio
            Return MyBase.Channel.CalRatio(v_iRatioType, v_dOldUnit1, v_dNewBonusUnit, v_dOldUnit2, v_dTotalUnit)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateEqtCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtRequest) As PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateEqtCorpEvt
            Return MyBase.Channel.UpdateEqtCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Takes the typed BoEqtEvtDeclareTrnDataTable together with a Boolean flag and returns the
        ''' service's String result. Nothing is written back into the table passed in, so values the
        ''' service assigns on save are not reflected in the caller's rows.
        ''' </summary>
        Public Function UpdateEqtCorpEvt(ByVal v_DTEqtCorpEvt As PelnoVik.RS_UnitPricing.DsProEqtBo.BoEqtEvtDeclareTrnDataTable, ByVal v_bNewRecFlag As Boolean) As String
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtRequest = New PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtRequest()
            inValue.v_DTEqtCorpEvt = v_DTEqtCorpEvt
            inValue.v_bNewRecFlag = v_bNewRecFlag
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateEqtCorpEvtResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateEqtCorpEvt(inValue)
            Return retVal.UpdateEqtCorpEvtResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnDeclareCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtRequest) As PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetUnDeclareCorpEvt
            Return MyBase.Channel.GetUnDeclareCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' The request carries no fields, but a full round trip still happens. Every call reaches
        ''' the service and returns a fresh BoEqtEvtDecTmpDataTable rather than a cached one.
        ''' </summary>
        Public Function GetUnDeclareCorpEvt() As PelnoVik.RS_UnitPricing.DsProEqtBo.BoEqtEvtDecTmpDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtRequest = New PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnDeclareCorpEvtResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetUnDeclareCorpEvt(inValue)
            Return retVal.GetUnDeclareCorpEvtResult
        End Function
        
        ''' <summary>
        ''' Implements the contract member DeleteUnDeclareCorpEvt under a prefixed name. The
        ''' friendly Sub below can then use the short name with a String parameter, while interface
        ''' callers still see the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_DeleteUnDeclareCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.DeleteUnDeclareCorpEvtRequest) As PelnoVik.RS_UnitPricing.DeleteUnDeclareCorpEvtResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.DeleteUnDeclareCorpEvt
            Return MyBase.Channel.DeleteUnDeclareCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' DeleteUnDeclareCorpEvt and DeleteDeclareCorpEvt below have identical signatures, one
        ''' String named v_sEvtID, but they call different operations. Swapping the two names at a
        ''' call site compiles and deletes from the other set. Neither returns anything, so an
        ''' exception is the only sign of failure.
        ''' </summary>
        Public Sub DeleteUnDeclareCorpEvt(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_UnitPricing.DeleteUnDeclareCorpEvtRequest = New PelnoVik.RS_UnitPricing.DeleteUnDeclareCorpEvtRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).DeleteUnDeclareCorpEvt(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_DeleteDeclareCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.DeleteDeclareCorpEvtRequest) As PelnoVik.RS_UnitPricing.DeleteDeclareCorpEvtResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.DeleteDeclareCorpEvt
            Return MyBase.Channel.DeleteDeclareCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' See DeleteUnDeclareCorpEvt above: same parameter, different operation, and no result to
        ''' check.
        ''' </summary>
        Public Sub DeleteDeclareCorpEvt(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_UnitPricing.DeleteDeclareCorpEvtRequest = New PelnoVik.RS_UnitPricing.DeleteDeclareCorpEvtRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).DeleteDeclareCorpEvt(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetBoEqtEvtDeclareTrnByExeDate(ByVal request As PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateRequest) As PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetBoEqtEvtDeclareTrnByExeDate
            Return MyBase.Channel.GetBoEqtEvtDeclareTrnByExeDate(request)
        End Function
        
        ''' <summary>
        ''' One Date filter; the result type is BoEqtEvtDeclareTrnDataTable, shared with
        ''' GetEvtDeclareTrnByID and UpdateEqtCorpEvt.
        ''' </summary>
        Public Function GetBoEqtEvtDeclareTrnByExeDate(ByVal v_dtCurBizDate As Date) As PelnoVik.RS_UnitPricing.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateRequest = New PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateRequest()
            inValue.v_dtCurBizDate = v_dtCurBizDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetBoEqtEvtDeclareTrnByExeDateResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetBoEqtEvtDeclareTrnByExeDate(inValue)
            Return retVal.GetBoEqtEvtDeclareTrnByExeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranByCycleEvtDecID(ByVal request As PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDRequest) As PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTranByCycleEvtDecID
            Return MyBase.Channel.GetTranByCycleEvtDecID(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexPositionTrnDataTable, a different type from the
        ''' v_LorvoVexPositionTrnDataTable that GetTranByUTAccPayDate and GetTransactionView return,
        ''' even though both come from DsProGenBo.
        ''' </summary>
        Public Function GetTranByCycleEvtDecID(ByVal v_sEvtDecID As String, ByVal v_iCloseCycle As Integer) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDRequest = New PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDRequest()
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_iCloseCycle = v_iCloseCycle
            Dim retVal As PelnoVik.RS_UnitPricing.GetTranByCycleEvtDecIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTranByCycleEvtDecID(inValue)
            Return retVal.GetTranByCycleEvtDecIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateCorpEvt(ByVal request As PelnoVik.RS_UnitPricing.GenerateCorpEvtRequest) As PelnoVik.RS_UnitPricing.GenerateCorpEvtResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GenerateCorpEvt
            Return MyBase.Channel.GenerateCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' sMesg is ByRef and sits fifth, between v_iCycle and v_sSettleCurr, so callers must pass
        ''' a variable there. Its incoming text is sent and then replaced by the response's sMesg.
        ''' v_sEvtDecList is a single String; any list structure inside it is left to the caller and
        ''' the service.
        ''' </summary>
        Public Sub GenerateCorpEvt(ByVal v_bExeDate As Boolean, ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByRef sMesg As String, ByVal v_sSettleCurr As String)
            Dim inValue As PelnoVik.RS_UnitPricing.GenerateCorpEvtRequest = New PelnoVik.RS_UnitPricing.GenerateCorpEvtRequest()
            inValue.v_bExeDate = v_bExeDate
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_sEvtDecList = v_sEvtDecList
            inValue.v_iCycle = v_iCycle
            inValue.sMesg = sMesg
            inValue.v_sSettleCurr = v_sSettleCurr
            Dim retVal As PelnoVik.RS_UnitPricing.GenerateCorpEvtResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GenerateCorpEvt(inValue)
            ' Runs only after the call returns; if the service faults, the caller's sMesg keeps
            ' whatever it held on entry.
            sMesg = retVal.sMesg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettleCurrByEvtID(ByVal request As PelnoVik.RS_UnitPricing.UpdateSettleCurrByEvtIDRequest) As PelnoVik.RS_UnitPricing.UpdateSettleCurrByEvtIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateSettleCurrByEvtID
            Return MyBase.Channel.UpdateSettleCurrByEvtID(request)
        End Function
        
        ''' <summary>
        ''' Two Strings, event ID first and currency second; a swap compiles. No result is returned,
        ''' so there is nothing to confirm the update apart from the absence of an exception.
        ''' </summary>
        Public Sub UpdateSettleCurrByEvtID(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateSettleCurrByEvtIDRequest = New PelnoVik.RS_UnitPricing.UpdateSettleCurrByEvtIDRequest()
            inValue.v_sEvtID = v_sEvtID
            inValue.v_sSettleCurr = v_sSettleCurr
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateSettleCurrByEvtID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_UpdateStatusByEvtID(ByVal request As PelnoVik.RS_UnitPricing.UpdateStatusByEvtIDRequest) As PelnoVik.RS_UnitPricing.UpdateStatusByEvtIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateStatusByEvtID
            Return MyBase.Channel.UpdateStatusByEvtID(request)
        End Function
        
        ''' <summary>
        ''' Only the event ID is sent; no status value is passed in, so the new status is decided
        ''' entirely on the service side.
        ''' </summary>
        Public Sub UpdateStatusByEvtID(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateStatusByEvtIDRequest = New PelnoVik.RS_UnitPricing.UpdateStatusByEvtIDRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateStatusByEvtID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtSecurityCalsavo(ByVal request As PelnoVik.RS_UnitPricing.DupEqtSecurityCalsavoRequest) As PelnoVik.RS_UnitPricing.DupEqtSecurityCalsavoResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.DupEqtSecurityCalsavo
            Return MyBase.Channel.DupEqtSecurityCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Four Strings: the source stock code first, then the target's code, name and description.
        ''' Swapping source and target compiles, since all four share a type.
        ''' </summary>
        Public Sub DupEqtSecurityCalsavo(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String, ByVal v_sTargetStockName As String, ByVal v_sTargetStockDesc As String)
            Dim inValue As PelnoVik.RS_UnitPricing.DupEqtSecurityCalsavoRequest = New PelnoVik.RS_UnitPricing.DupEqtSecurityCalsavoRequest()
            inValue.v_sSourceStockCode = v_sSourceStockCode
            inValue.v_sTargetStockCode = v_sTargetStockCode
            inValue.v_sTargetStockName = v_sTargetStockName
            inValue.v_sTargetStockDesc = v_sTargetStockDesc
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).DupEqtSecurityCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_EqtTransfer(ByVal request As PelnoVik.RS_UnitPricing.EqtTransferRequest) As PelnoVik.RS_UnitPricing.EqtTransferResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.EqtTransfer
            Return MyBase.Channel.EqtTransfer(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped DataTable and nothing else; no result or ByRef value comes back. The
        ''' TableName requirement noted at TransferGridViewTable applies here too.
        ''' </summary>
        Public Sub EqtTransfer(ByVal v_dtTransfer As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.EqtTransferRequest = New PelnoVik.RS_UnitPricing.EqtTransferRequest()
            inValue.v_dtTransfer = v_dtTransfer
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).EqtTransfer(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCDSAcc(ByVal request As PelnoVik.RS_UnitPricing.GetCDSAccRequest) As PelnoVik.RS_UnitPricing.GetCDSAccResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetCDSAcc
            Return MyBase.Channel.GetCDSAcc(request)
        End Function
        
        ''' <summary>
        ''' Returns a plain String read from GetCDSAccResult; a Nothing result is handed to the
        ''' caller as is.
        ''' </summary>
        Public Function GetCDSAcc(ByVal v_sFundCode As String, ByVal v_sCPCode As String) As String
            Dim inValue As PelnoVik.RS_UnitPricing.GetCDSAccRequest = New PelnoVik.RS_UnitPricing.GetCDSAccRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetCDSAccResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetCDSAcc(inValue)
            Return retVal.GetCDSAccResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest) As PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode
            Return MyBase.Channel.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(request)
        End Function
        
        ''' <summary>
        ''' The argument order follows the method name: fund, stock, counterparty, trade date,
        ''' transaction code. The three leading Strings can be transposed without a compile error.
        ''' </summary>
        Public Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest = New PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(inValue)
            Return retVal.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeRequest) As PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTransactionDataByPurchaseDate_ContraTrade
            Return MyBase.Channel.GetTransactionDataByPurchaseDate_ContraTrade(request)
        End Function
        
        ''' <summary>
        ''' Two Dates, v_dtPurchaseDate before v_dtTradeDate; swapping them compiles and still
        ''' queries.
        ''' </summary>
        Public Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_dtPurchaseDate As Date, ByVal v_dtTradeDate As Date) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeRequest = New PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetTransactionDataByPurchaseDate_ContraTradeResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTransactionDataByPurchaseDate_ContraTrade(inValue)
            Return retVal.GetTransactionDataByPurchaseDate_ContraTradeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(ByVal request As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest) As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetLorvoVexPositionTrnByTradeDateCP_EQTSBL
            Return MyBase.Channel.GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(request)
        End Function
        
        ''' <summary>
        ''' Trade date first, counterparty code second; the result type is
        ''' LorvoVexPositionTrnDataTable, shared with many of the lookups here.
        ''' </summary>
        Public Function GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest = New PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(inValue)
            Return retVal.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEQTHandlingFee(ByVal request As PelnoVik.RS_UnitPricing.GetEQTHandlingFeeRequest) As PelnoVik.RS_UnitPricing.GetEQTHandlingFeeResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetEQTHandlingFee
            Return MyBase.Channel.GetEQTHandlingFee(request)
        End Function
        
        ''' <summary>
        ''' Same parameter list as GetselectedHandlingFee below, and both return
        ''' aaEQTHandlingFeeCalsavoDataTable, but they call different operations. The compiler cannot
        ''' tell them apart if the names are swapped.
        ''' </summary>
        Public Function GetEQTHandlingFee(ByVal v_dtEffectiveDt As Date, ByVal v_sExchangeCode As String, ByVal v_sTranCode As String, ByVal v_sCountry As String, ByVal v_sFundCode As String, ByVal v_sBranch As String) As PelnoVik.RS_UnitPricing.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
            ' The six filter values are copied into the request in declaration order: date,
            ' exchange, transaction code, country, fund, branch.
            Dim inValue As PelnoVik.RS_UnitPricing.GetEQTHandlingFeeRequest = New PelnoVik.RS_UnitPricing.GetEQTHandlingFeeRequest()
            inValue.v_dtEffectiveDt = v_dtEffectiveDt
            inValue.v_sExchangeCode = v_sExchangeCode
            inValue.v_sTranCode = v_sTranCode
            inValue.v_sCountry = v_sCountry
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sBranch = v_sBranch
            Dim retVal As PelnoVik.RS_UnitPricing.GetEQTHandlingFeeResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetEQTHandlingFee(inValue)
            Return retVal.GetEQTHandlingFeeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_UpdateHandlingFeeList(ByVal request As PelnoVik.RS_UnitPricing.UpdateHandlingFeeListRequest) As PelnoVik.RS_UnitPricing.UpdateHandlingFeeListResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateHandlingFeeList
            Return MyBase.Channel.UpdateHandlingFeeList(request)
        End Function
        
        ''' <summary>
        ''' Accepts the same aaEQTHandlingFeeCalsavoDataTable type that GetEQTHandlingFee and
        ''' GetselectedHandlingFee return, so a table read with either can be edited and sent back
        ''' here. Nothing is returned or written back into the table.
        ''' </summary>
        Public Sub UpdateHandlingFeeList(ByVal v_DT As PelnoVik.RS_UnitPricing.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateHandlingFeeListRequest = New PelnoVik.RS_UnitPricing.UpdateHandlingFeeListRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateHandlingFeeList(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetselectedHandlingFee(ByVal request As PelnoVik.RS_UnitPricing.GetselectedHandlingFeeRequest) As PelnoVik.RS_UnitPricing.GetselectedHandlingFeeResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetselectedHandlingFee
            Return MyBase.Channel.GetselectedHandlingFee(request)
        End Function
        
        ''' <summary>
        ''' Its filter arguments are copied in the same order as GetEQTHandlingFee's; only the
        ''' operation named in the request type differs.
        ''' </summary>
        Public Function GetselectedHandlingFee(ByVal v_dtEffectiveDt As Date, ByVal v_sExchangeCode As String, ByVal v_sTranCode As String, ByVal v_sCountry As String, ByVal v_sFundCode As String, ByVal v_sBranch As String) As PelnoVik.RS_UnitPricing.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetselectedHandlingFeeRequest = New PelnoVik.RS_UnitPricing.GetselectedHandlingFeeRequest()
            inValue.v_dtEffectiveDt = v_dtEffectiveDt
            inValue.v_sExchangeCode = v_sExchangeCode
            inValue.v_sTranCode = v_sTranCode
            inValue.v_sCountry = v_sCountry
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sBranch = v_sBranch
            Dim retVal As PelnoVik.RS_UnitPricing.GetselectedHandlingFeeResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetselectedHandlingFee(inValue)
            Return retVal.GetselectedHandlingFeeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveToTmpCorpEvtTable(ByVal request As PelnoVik.RS_UnitPricing.SaveToTmpCorpEvtTableRequest) As PelnoVik.RS_UnitPricing.SaveToTmpCorpEvtTableResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.SaveToTmpCorpEvtTable
            Return MyBase.Channel.SaveToTmpCorpEvtTable(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped DataTable with a declare ID, stock code, transaction code, three Dates
        ''' and an amount. The Dates run trade, accounting, pay in that order. sDeclareID,
        ''' sStockCode and sTrnCode lack the v_ prefix the other parameters use, but they are sent
        ''' the same way.
        ''' </summary>
        Public Sub SaveToTmpCorpEvtTable(ByVal v_DT As System.Data.DataTable, ByVal sDeclareID As String, ByVal sStockCode As String, ByVal sTrnCode As String, ByVal v_dtTrade As Date, ByVal v_dtAcc As Date, ByVal v_dtPay As Date, ByVal v_dRegistrationMoney As Double)
            Dim inValue As PelnoVik.RS_UnitPricing.SaveToTmpCorpEvtTableRequest = New PelnoVik.RS_UnitPricing.SaveToTmpCorpEvtTableRequest()
            inValue.v_DT = v_DT
            inValue.sDeclareID = sDeclareID
            inValue.sStockCode = sStockCode
            inValue.sTrnCode = sTrnCode
            inValue.v_dtTrade = v_dtTrade
            inValue.v_dtAcc = v_dtAcc
            inValue.v_dtPay = v_dtPay
            inValue.v_dRegistrationMoney = v_dRegistrationMoney
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).SaveToTmpCorpEvtTable(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteCshModule(ByVal request As PelnoVik.RS_UnitPricing.ExecuteCshModuleRequest) As PelnoVik.RS_UnitPricing.ExecuteCshModuleResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.ExecuteCshModule
            Return MyBase.Channel.ExecuteCshModule(request)
        End Function
        
        ''' <summary>
        ''' Thirty-two arguments, the last of which, r_sTrnIDNew, is ByRef and is replaced by the
        ''' response's value. v_sBatchProcess is a Boolean despite its prefix. The five Dates in a
        ''' row (trade, value, pay, maturity, accounting) and the Double run from v_dExchangeRateSF
        ''' to v_dNetProceed are easy to transpose without a compile error.
        ''' </summary>
        Public Sub ExecuteCshModule(ByVal v_sBatchProcess As Boolean, ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double, ByVal v_dTranYTM As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_sCustodianCode As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_sSettleGroup As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_bManAccDate As Boolean, ByVal v_dIntReceive As Double, ByVal v_iRollOverFlag As Integer, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_iFoCshAccruedValuation As Integer, ByRef r_sTrnIDNew As String)
            Dim inValue As PelnoVik.RS_UnitPricing.ExecuteCshModuleRequest = New PelnoVik.RS_UnitPricing.ExecuteCshModuleRequest()
            inValue.v_sBatchProcess = v_sBatchProcess
            inValue.v_sTrnID = v_sTrnID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_dExchangeRateSF = v_dExchangeRateSF
            inValue.v_dTranYTM = v_dTranYTM
            inValue.v_dFaceValue = v_dFaceValue
            inValue.v_dCostSC = v_dCostSC
            inValue.v_dCostFC = v_dCostFC
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_sSettleGroup = v_sSettleGroup
            inValue.v_sSourceBankAccNo = v_sSourceBankAccNo
            inValue.v_dMstCostFC = v_dMstCostFC
            inValue.v_sRemarks = v_sRemarks
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_dIntReceive = v_dIntReceive
            inValue.v_iRollOverFlag = v_iRollOverFlag
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.v_iFoCshAccruedValuation = v_iFoCshAccruedValuation
            ' The caller's current r_sTrnIDNew value goes out in the request before being
            ' replaced, so a stale ID left in the variable is sent to the service.
            inValue.r_sTrnIDNew = r_sTrnIDNew
            Dim retVal As PelnoVik.RS_UnitPricing.ExecuteCshModuleResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).ExecuteCshModule(inValue)
            ' Executed only after a successful reply; on an exception the caller's variable keeps
            ' its incoming value.
            r_sTrnIDNew = retVal.r_sTrnIDNew
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PropDeal(ByVal request As PelnoVik.RS_UnitPricing.PropDealRequest) As PelnoVik.RS_UnitPricing.PropDealResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.PropDeal
            Return MyBase.Channel.PropDeal(request)
        End Function
        
        ''' <summary>
        ''' Twenty-six arguments, with v_sErrMsg ByRef in the sixteenth position, between
        ''' v_TenantCode and v_TradeDate. It makes the same send-and-replace round trip as in
        ''' EqtDeal, and the Boolean result comes from PropDealResult. v_RentPeriod and
        ''' v_RentFreePeriod are Doubles, not Integers. Of the three Dates, v_AccDate comes early,
        ''' while v_TradeDate and v_SettlementDate follow the error text.
        ''' </summary>
        Public Function PropDeal(ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qParcelCode As String, ByVal v_qTrnCode As String, ByVal v_AccDate As Date, ByVal v_RentedFlag As Boolean, ByVal v_RentPerSF As Double, ByVal v_GrossRent As Double, ByVal v_StartDate As Date, ByVal v_RentPeriod As Double, ByVal v_RentFreePeriod As Double, ByVal v_RentDeposit As Double, ByVal v_RentDepositType As String, ByVal v_OtherDeposit As Double, ByVal v_TenantCode As String, ByRef v_sErrMsg As String, ByVal v_TradeDate As Date, ByVal v_CPCode As String, ByVal v_ExchangeRate As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_SettlementDate As Date, ByVal v_TranPrice As Double, ByVal v_Remarks As String, ByVal v_VAT As Double) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.PropDealRequest = New PelnoVik.RS_UnitPricing.PropDealRequest()
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qParcelCode = v_qParcelCode
            inValue.v_qTrnCode = v_qTrnCode
            inValue.v_AccDate = v_AccDate
            inValue.v_RentedFlag = v_RentedFlag
            inValue.v_RentPerSF = v_RentPerSF
            inValue.v_GrossRent = v_GrossRent
            inValue.v_StartDate = v_StartDate
            inValue.v_RentPeriod = v_RentPeriod
            inValue.v_RentFreePeriod = v_RentFreePeriod
            inValue.v_RentDeposit = v_RentDeposit
            inValue.v_RentDepositType = v_RentDepositType
            inValue.v_OtherDeposit = v_OtherDeposit
            inValue.v_TenantCode = v_TenantCode
            inValue.v_sErrMsg = v_sErrMsg
            inValue.v_TradeDate = v_TradeDate
            inValue.v_CPCode = v_CPCode
            inValue.v_ExchangeRate = v_ExchangeRate
            inValue.v_BrokerageFee = v_BrokerageFee
            inValue.v_ClearingFee = v_ClearingFee
            inValue.v_StampDuty = v_StampDuty
            inValue.v_SettlementDate = v_SettlementDate
            inValue.v_TranPrice = v_TranPrice
            inValue.v_Remarks = v_Remarks
            inValue.v_VAT = v_VAT
            Dim retVal As PelnoVik.RS_UnitPricing.PropDealResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).PropDeal(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.PropDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetTransaction(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionRequest) As PelnoVik.RS_UnitPricing.GetTransactionResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTransaction
            Return MyBase.Channel.GetTransaction(request)
        End Function
        
        ''' <summary>
        ''' One String is the whole request, and the result is typed LorvoVexPositionTrnDataTable
        ''' whatever the string holds. This side passes the text through unchanged.
        ''' </summary>
        Public Function GetTransaction(ByVal v_sSQL As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTransactionRequest = New PelnoVik.RS_UnitPricing.GetTransactionRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As PelnoVik.RS_UnitPricing.GetTransactionResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTransaction(inValue)
            Return retVal.GetTransactionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTransactionView(ByVal request As PelnoVik.RS_UnitPricing.GetTransactionViewRequest) As PelnoVik.RS_UnitPricing.GetTransactionViewResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTransactionView
            Return MyBase.Channel.GetTransactionView(request)
        End Function
        
        ''' <summary>
        ''' Eleven arguments with the ov_ prefix. Two Integers, ov_iReversalFlag and ov_iSettFlag,
        ''' sit apart from each other, and a start and end Date bound the trade range. The result is
        ''' v_LorvoVexPositionTrnDataTable, not LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Function GetTransactionView(ByVal ov_sFundCode As String, ByVal ov_sProdType As String, ByVal ov_sAssetClass As String, ByVal ov_sTrnCode As String, ByVal ov_sMasterID As String, ByVal ov_iReversalFlag As Integer, ByVal ov_sEventTrxID As String, ByVal ov_dtTradeStart As Date, ByVal ov_dtTradeEnd As Date, ByVal ov_iSettFlag As Integer, ByVal ov_sSQL As String) As PelnoVik.RS_UnitPricing.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTransactionViewRequest = New PelnoVik.RS_UnitPricing.GetTransactionViewRequest()
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sProdType = ov_sProdType
            inValue.ov_sAssetClass = ov_sAssetClass
            inValue.ov_sTrnCode = ov_sTrnCode
            inValue.ov_sMasterID = ov_sMasterID
            inValue.ov_iReversalFlag = ov_iReversalFlag
            inValue.ov_sEventTrxID = ov_sEventTrxID
            inValue.ov_dtTradeStart = ov_dtTradeStart
            inValue.ov_dtTradeEnd = ov_dtTradeEnd
            inValue.ov_iSettFlag = ov_iSettFlag
            inValue.ov_sSQL = ov_sSQL
            Dim retVal As PelnoVik.RS_UnitPricing.GetTransactionViewResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTransactionView(inValue)
            Return retVal.GetTransactionViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BatchTranProcess(ByVal request As PelnoVik.RS_UnitPricing.BatchTranProcessRequest) As PelnoVik.RS_UnitPricing.BatchTranProcessResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.BatchTranProcess
            Return MyBase.Channel.BatchTranProcess(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped DataTable with a ByRef Integer. The Integer is replaced by the
        ''' response's v_iDone, not added to. For example, a counter holding 5 when the response
        ''' carries 7 ends as 7, not 12.
        ''' </summary>
        Public Sub BatchTranProcess(ByVal v_DT As System.Data.DataTable, ByRef v_iDone As Integer)
            Dim inValue As PelnoVik.RS_UnitPricing.BatchTranProcessRequest = New PelnoVik.RS_UnitPricing.BatchTranProcessRequest()
            inValue.v_DT = v_DT
            ' The counter's incoming value is part of the request, so reusing a variable from an
            ' earlier batch sends that earlier count.
            inValue.v_iDone = v_iDone
            Dim retVal As PelnoVik.RS_UnitPricing.BatchTranProcessResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).BatchTranProcess(inValue)
            v_iDone = retVal.v_iDone
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetTranByEventID(ByVal request As PelnoVik.RS_UnitPricing.GetTranByEventIDRequest) As PelnoVik.RS_UnitPricing.GetTranByEventIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTranByEventID
            Return MyBase.Channel.GetTranByEventID(request)
        End Function
        
        ''' <summary>
        ''' The single parameter is named TranID even though the operation is GetTranByEventID; the
        ''' value is sent in the request field of that same name.
        ''' </summary>
        Public Function GetTranByEventID(ByVal TranID As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTranByEventIDRequest = New PelnoVik.RS_UnitPricing.GetTranByEventIDRequest()
            inValue.TranID = TranID
            Dim retVal As PelnoVik.RS_UnitPricing.GetTranByEventIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTranByEventID(inValue)
            Return retVal.GetTranByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetTranByVoucherID(ByVal request As PelnoVik.RS_UnitPricing.GetTranByVoucherIDRequest) As PelnoVik.RS_UnitPricing.GetTranByVoucherIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTranByVoucherID
            Return MyBase.Channel.GetTranByVoucherID(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetTranByEventID, one String filter and a LorvoVexPositionTrnDataTable
        ''' result, but it queries by voucher ID.
        ''' </summary>
        Public Function GetTranByVoucherID(ByVal VoucherID As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTranByVoucherIDRequest = New PelnoVik.RS_UnitPricing.GetTranByVoucherIDRequest()
            inValue.VoucherID = VoucherID
            Dim retVal As PelnoVik.RS_UnitPricing.GetTranByVoucherIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTranByVoucherID(inValue)
            Return retVal.GetTranByVoucherIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_UpdateLorvoVexPositionTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateLorvoVexPositionTrnRequest) As PelnoVik.RS_UnitPricing.UpdateLorvoVexPositionTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateLorvoVexPositionTrn
            Return MyBase.Channel.UpdateLorvoVexPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Accepts the typed LorvoVexPositionTrnDataTable that the lookups above return, so read,
        ''' edit and write use one type. As a Sub, it returns nothing and does not touch the
        ''' caller's table afterwards.
        ''' </summary>
        Public Sub UpdateLorvoVexPositionTrn(ByVal v_DT As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateLorvoVexPositionTrnRequest = New PelnoVik.RS_UnitPricing.UpdateLorvoVexPositionTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateLorvoVexPositionTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_UpdateServiceView(ByVal request As PelnoVik.RS_UnitPricing.UpdateServiceViewRequest) As PelnoVik.RS_UnitPricing.UpdateServiceViewResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateServiceView
            Return MyBase.Channel.UpdateServiceView(request)
        End Function
        
        ''' <summary>
        ''' Typed table sent with its row states, as in UpdateLorvoVexPositionTrn.
        ''' </summary>
        Public Sub UpdateServiceView(ByVal v_DT As PelnoVik.RS_UnitPricing.DsProGenBo.aaServiceViewDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateServiceViewRequest = New PelnoVik.RS_UnitPricing.UpdateServiceViewRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateServiceView(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLstTrnByProductTypeNPrincipal(ByVal request As PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalRequest) As PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetLstTrnByProductTypeNPrincipal
            Return MyBase.Channel.GetLstTrnByProductTypeNPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Product type comes before principal here; GetClientViewListing takes them in the
        ''' opposite order, and both are Strings, so copying an argument list between the two
        ''' compiles and mixes them up.
        ''' </summary>
        Public Function GetLstTrnByProductTypeNPrincipal(ByVal v_sProductType As String, ByVal v_sPrincipal As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalRequest = New PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_UnitPricing.GetLstTrnByProductTypeNPrincipalResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetLstTrnByProductTypeNPrincipal(inValue)
            Return retVal.GetLstTrnByProductTypeNPrincipalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientViewListing(ByVal request As PelnoVik.RS_UnitPricing.GetClientViewListingRequest) As PelnoVik.RS_UnitPricing.GetClientViewListingResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetClientViewListing
            Return MyBase.Channel.GetClientViewListing(request)
        End Function
        
        ''' <summary>
        ''' Date first, then fund, stock, principal and product type, and v_iLevel last. Principal
        ''' precedes product type, which is the reverse of GetLstTrnByProductTypeNPrincipal.
        ''' </summary>
        Public Function GetClientViewListing(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sPrincipal As String, ByVal v_sProductType As String, ByVal v_iLevel As Integer) As PelnoVik.RS_UnitPricing.DsProGenBo.sp_ClientViewListingDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetClientViewListingRequest = New PelnoVik.RS_UnitPricing.GetClientViewListingRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sProductType = v_sProductType
            inValue.v_iLevel = v_iLevel
            Dim retVal As PelnoVik.RS_UnitPricing.GetClientViewListingResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetClientViewListing(inValue)
            Return retVal.GetClientViewListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccountViewListing(ByVal request As PelnoVik.RS_UnitPricing.GetAccountViewListingRequest) As PelnoVik.RS_UnitPricing.GetAccountViewListingResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetAccountViewListing
            Return MyBase.Channel.GetAccountViewListing(request)
        End Function
        
        ''' <summary>
        ''' A Date range (start before end), then product type and the same v_iLevel Integer that
        ''' GetClientViewListing takes; the result is sp_AccountViewListingDataTable.
        ''' </summary>
        Public Function GetAccountViewListing(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sProductType As String, ByVal v_iLevel As Integer) As PelnoVik.RS_UnitPricing.DsProGenBo.sp_AccountViewListingDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetAccountViewListingRequest = New PelnoVik.RS_UnitPricing.GetAccountViewListingRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sProductType = v_sProductType
            inValue.v_iLevel = v_iLevel
            Dim retVal As PelnoVik.RS_UnitPricing.GetAccountViewListingResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetAccountViewListing(inValue)
            Return retVal.GetAccountViewListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientViewTrans(ByVal request As PelnoVik.RS_UnitPricing.GetClientViewTransRequest) As PelnoVik.RS_UnitPricing.GetClientViewTransResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetClientViewTrans
            Return MyBase.Channel.GetClientViewTrans(request)
        End Function
        
        ''' <summary>
        ''' Four Strings: fund, agent, stock, product type. All share a type, so a transposition is
        ''' not caught at compile time.
        ''' </summary>
        Public Function GetClientViewTrans(ByVal v_sFundCode As String, ByVal v_sAgentCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String) As PelnoVik.RS_UnitPricing.DsProGenBo.sp_ClientViewTransDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetClientViewTransRequest = New PelnoVik.RS_UnitPricing.GetClientViewTransRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_UnitPricing.GetClientViewTransResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetClientViewTrans(inValue)
            Return retVal.GetClientViewTransResult
        End Function
        
        ''' <summary>
        ''' Implemented under a prefixed name so that the friendly Boolean-returning overload can be
        ''' called SaveFoTradingLossTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_SaveFoTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.SaveFoTradingLossTrn
            Return MyBase.Channel.SaveFoTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' SaveFoTradingLossTrn and UpdateFoTradingLossTrn below take the same typed table and both
        ''' return Boolean, yet they call different operations. A swapped name compiles. The Boolean
        ''' comes straight from the response, and a False result carries no message on this side.
        ''' </summary>
        Public Function SaveFoTradingLossTrn(ByVal DT As PelnoVik.RS_UnitPricing.DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnRequest = New PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_UnitPricing.SaveFoTradingLossTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).SaveFoTradingLossTrn(inValue)
            Return retVal.SaveFoTradingLossTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_UpdateFoTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateFoTradingLossTrn
            Return MyBase.Channel.UpdateFoTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' Same signature as SaveFoTradingLossTrn; only the request type, and so the operation,
        ''' differs.
        ''' </summary>
        Public Function UpdateFoTradingLossTrn(ByVal DT As PelnoVik.RS_UnitPricing.DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnRequest = New PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateFoTradingLossTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateFoTradingLossTrn(inValue)
            Return retVal.UpdateFoTradingLossTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.GetTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.GetTradingLossTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTradingLossTrn
            Return MyBase.Channel.GetTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' No arguments; the request is empty and each call fetches a new
        ''' FoDORDAVIOTradingLostTrnDataTable, the same type that GetTradingLostByID returns and the
        ''' save and update calls accept.
        ''' </summary>
        Public Function GetTradingLossTrn() As PelnoVik.RS_UnitPricing.DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTradingLossTrnRequest = New PelnoVik.RS_UnitPricing.GetTradingLossTrnRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetTradingLossTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTradingLossTrn(inValue)
            Return retVal.GetTradingLossTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBndTradingLossTrn(ByVal request As PelnoVik.RS_UnitPricing.GetBndTradingLossTrnRequest) As PelnoVik.RS_UnitPricing.GetBndTradingLossTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetBndTradingLossTrn
            Return MyBase.Channel.GetBndTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' Returns v_FoTrdLossBndDataTable from DsProEqtFo, not the FoDORDAVIOTradingLostTrnDataTable
        ''' that GetTradingLossTrn returns.
        ''' </summary>
        Public Function GetBndTradingLossTrn() As PelnoVik.RS_UnitPricing.DsProEqtFo.v_FoTrdLossBndDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetBndTradingLossTrnRequest = New PelnoVik.RS_UnitPricing.GetBndTradingLossTrnRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetBndTradingLossTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetBndTradingLossTrn(inValue)
            Return retVal.GetBndTradingLossTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetTradingLostByID(ByVal request As PelnoVik.RS_UnitPricing.GetTradingLostByIDRequest) As PelnoVik.RS_UnitPricing.GetTradingLostByIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTradingLostByID
            Return MyBase.Channel.GetTradingLostByID(request)
        End Function
        
        ''' <summary>
        ''' Takes one String named qTradeLostID as spelled and returns the same table type as
        ''' GetTradingLossTrn.
        ''' </summary>
        Public Function GetTradingLostByID(ByVal qTradeLostID As String) As PelnoVik.RS_UnitPricing.DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetTradingLostByIDRequest = New PelnoVik.RS_UnitPricing.GetTradingLostByIDRequest()
            inValue.qTradeLostID = qTradeLostID
            Dim retVal As PelnoVik.RS_UnitPricing.GetTradingLostByIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTradingLostByID(inValue)
            Return retVal.GetTradingLostByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexPositionTrn_SBL_Outstanding(ByVal request As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingRequest) As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetLorvoVexPositionTrn_SBL_Outstanding
            Return MyBase.Channel.GetLorvoVexPositionTrn_SBL_Outstanding(request)
        End Function
        
        ''' <summary>
        ''' A Date and two Strings; the result is LorvoVexPositionTrnDataTable, unlike the
        ''' sp_SBLHoldingViewDataTable that GetSBLHoldingView returns for a similar set of filters.
        ''' </summary>
        Public Function GetLorvoVexPositionTrn_SBL_Outstanding(ByVal v_dtBizDate As Date, ByVal v_sStockCode As String, ByVal v_sFundCode As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingRequest = New PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetLorvoVexPositionTrn_SBL_OutstandingResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetLorvoVexPositionTrn_SBL_Outstanding(inValue)
            Return retVal.GetLorvoVexPositionTrn_SBL_OutstandingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SBLDeal(ByVal request As PelnoVik.RS_UnitPricing.SBLDealRequest) As PelnoVik.RS_UnitPricing.SBLDealResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.SBLDeal
            Return MyBase.Channel.SBLDeal(request)
        End Function
        
        ''' <summary>
        ''' Eleven arguments, with v_sErrMsg ByRef in the tenth position and v_dtSettleDate after
        ''' it. That differs from EqtDeal and PropDeal, so callers cannot rely on a common position
        ''' for the error text. The Boolean result and the error text both come from the response.
        ''' </summary>
        Public Function SBLDeal(ByVal v_sqEventTrxID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sqTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dUnitFaceValue As Double, ByVal v_sCLACode As String, ByVal v_dFeeRate As Double, ByRef v_sErrMsg As String, ByVal v_dtSettleDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.SBLDealRequest = New PelnoVik.RS_UnitPricing.SBLDealRequest()
            inValue.v_sqEventTrxID = v_sqEventTrxID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sqTrnCode = v_sqTrnCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dUnitFaceValue = v_dUnitFaceValue
            inValue.v_sCLACode = v_sCLACode
            inValue.v_dFeeRate = v_dFeeRate
            inValue.v_sErrMsg = v_sErrMsg
            inValue.v_dtSettleDate = v_dtSettleDate
            Dim retVal As PelnoVik.RS_UnitPricing.SBLDealResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).SBLDeal(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.SBLDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SBLAdHodMaturity(ByVal request As PelnoVik.RS_UnitPricing.SBLAdHodMaturityRequest) As PelnoVik.RS_UnitPricing.SBLAdHodMaturityResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.SBLAdHodMaturity
            Return MyBase.Channel.SBLAdHodMaturity(request)
        End Function
        
        ''' <summary>
        ''' A transaction ID, an Integer cycle and a settle Date go out, and a Boolean comes back;
        ''' no message text is returned alongside it.
        ''' </summary>
        Public Function SBLAdHodMaturity(ByVal v_sTrnID As String, ByVal v_iCycle As Integer, ByVal v_dtSettleDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.SBLAdHodMaturityRequest = New PelnoVik.RS_UnitPricing.SBLAdHodMaturityRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_iCycle = v_iCycle
            inValue.v_dtSettleDate = v_dtSettleDate
            Dim retVal As PelnoVik.RS_UnitPricing.SBLAdHodMaturityResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).SBLAdHodMaturity(inValue)
            Return retVal.SBLAdHodMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSBLBillingTran(ByVal request As PelnoVik.RS_UnitPricing.GetSBLBillingTranRequest) As PelnoVik.RS_UnitPricing.GetSBLBillingTranResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetSBLBillingTran
            Return MyBase.Channel.GetSBLBillingTran(request)
        End Function
        
        ''' <summary>
        ''' The result type comes from dsProLenBo (lower-case d), a separate typed dataset from
        ''' DsProGenBo. Its tables are not interchangeable with the DsProGenBo ones.
        ''' </summary>
        Public Function GetSBLBillingTran(ByVal v_sCPCode As String, ByVal v_dtAccDate As Date) As PelnoVik.RS_UnitPricing.dsProLenBo.SBLBillingAmountTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetSBLBillingTranRequest = New PelnoVik.RS_UnitPricing.GetSBLBillingTranRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetSBLBillingTranResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetSBLBillingTran(inValue)
            Return retVal.GetSBLBillingTranResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTotalSBLUnitByFundByStock(ByVal request As PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockRequest) As PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetTotalSBLUnitByFundByStock
            Return MyBase.Channel.GetTotalSBLUnitByFundByStock(request)
        End Function
        
        ''' <summary>
        ''' Fund before stock, and a Double result taken straight from the response field.
        ''' </summary>
        Public Function GetTotalSBLUnitByFundByStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockRequest = New PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetTotalSBLUnitByFundByStockResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetTotalSBLUnitByFundByStock(inValue)
            Return retVal.GetTotalSBLUnitByFundByStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSBLGeneratedTran(ByVal request As PelnoVik.RS_UnitPricing.GetSBLGeneratedTranRequest) As PelnoVik.RS_UnitPricing.GetSBLGeneratedTranResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetSBLGeneratedTran
            Return MyBase.Channel.GetSBLGeneratedTran(request)
        End Function
        
        ''' <summary>
        ''' Trade date, stock, counterparty; the result is v_LorvoVexPositionTrnXtraDataTable from
        ''' dsProLenBo.
        ''' </summary>
        Public Function GetSBLGeneratedTran(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As PelnoVik.RS_UnitPricing.dsProLenBo.v_LorvoVexPositionTrnXtraDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetSBLGeneratedTranRequest = New PelnoVik.RS_UnitPricing.GetSBLGeneratedTranRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetSBLGeneratedTranResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetSBLGeneratedTran(inValue)
            Return retVal.GetSBLGeneratedTranResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSBLBillingDrillDown(ByVal request As PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownRequest) As PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetSBLBillingDrillDown
            Return MyBase.Channel.GetSBLBillingDrillDown(request)
        End Function
        
        ''' <summary>
        ''' v_iMode is an opaque Integer passed through unchanged. This side sets no range on it.
        ''' </summary>
        Public Function GetSBLBillingDrillDown(ByVal v_dtBillDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer) As PelnoVik.RS_UnitPricing.dsProLenBo.pSBLBillingDrillDownDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownRequest = New PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownRequest()
            inValue.v_dtBillDate = v_dtBillDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iMode = v_iMode
            Dim retVal As PelnoVik.RS_UnitPricing.GetSBLBillingDrillDownResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetSBLBillingDrillDown(inValue)
            Return retVal.GetSBLBillingDrillDownResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetUnsettleSBLTrn(ByVal request As PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnRequest) As PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetUnsettleSBLTrn
            Return MyBase.Channel.GetUnsettleSBLTrn(request)
        End Function
        
        ''' <summary>
        ''' The parameter PayDate has no v_ prefix but is sent like the others; the result is
        ''' pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable from DsProGenBo.
        ''' </summary>
        Public Function GetUnsettleSBLTrn(ByVal PayDate As Date) As PelnoVik.RS_UnitPricing.DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnRequest = New PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnRequest()
            inValue.PayDate = PayDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnsettleSBLTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetUnsettleSBLTrn(inValue)
            Return retVal.GetUnsettleSBLTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddSBLBillingTrn(ByVal request As PelnoVik.RS_UnitPricing.AddSBLBillingTrnRequest) As PelnoVik.RS_UnitPricing.AddSBLBillingTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.AddSBLBillingTrn
            Return MyBase.Channel.AddSBLBillingTrn(request)
        End Function
        
        ''' <summary>
        ''' Seven values go out and nothing comes back. v_sStockcode has a lower-case c, matching
        ''' its request field. The accounting Date comes before the settle Date, and swapping them
        ''' compiles.
        ''' </summary>
        Public Sub AddSBLBillingTrn(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dBillAmount As Double, ByVal v_sMstID As String, ByVal v_sRemarks As String)
            Dim inValue As PelnoVik.RS_UnitPricing.AddSBLBillingTrnRequest = New PelnoVik.RS_UnitPricing.AddSBLBillingTrnRequest()
            inValue.v_sStockcode = v_sStockcode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettDate = v_dtSettDate
            inValue.v_dBillAmount = v_dBillAmount
            inValue.v_sMstID = v_sMstID
            inValue.v_sRemarks = v_sRemarks
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).AddSBLBillingTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSBLBillingStatus(ByVal request As PelnoVik.RS_UnitPricing.UpdateSBLBillingStatusRequest) As PelnoVik.RS_UnitPricing.UpdateSBLBillingStatusResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateSBLBillingStatus
            Return MyBase.Channel.UpdateSBLBillingStatus(request)
        End Function
        
        ''' <summary>
        ''' Shares v_dtAccDate and v_sMstID with AddSBLBillingTrn, but the stock parameter here is
        ''' v_sStock and the counterparty is v_sCPCode, not an agent code. v_iFlag is an Integer
        ''' passed through unchanged.
        ''' </summary>
        Public Sub UpdateSBLBillingStatus(ByVal v_iFlag As Integer, ByVal v_sStock As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_sMstID As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateSBLBillingStatusRequest = New PelnoVik.RS_UnitPricing.UpdateSBLBillingStatusRequest()
            inValue.v_iFlag = v_iFlag
            inValue.v_sStock = v_sStock
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sMstID = v_sMstID
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateSBLBillingStatus(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetMstSBLByStock(ByVal request As PelnoVik.RS_UnitPricing.GetMstSBLByStockRequest) As PelnoVik.RS_UnitPricing.GetMstSBLByStockResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetMstSBLByStock
            Return MyBase.Channel.GetMstSBLByStock(request)
        End Function
        
        ''' <summary>
        ''' One stock code; the result is LorvoVexPositionMstHstDataTable, the master-history table,
        ''' not a transaction table.
        ''' </summary>
        Public Function GetMstSBLByStock(ByVal v_sStockCode As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMstSBLByStockRequest = New PelnoVik.RS_UnitPricing.GetMstSBLByStockRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetMstSBLByStockResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetMstSBLByStock(inValue)
            Return retVal.GetMstSBLByStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteSBLMaturity(ByVal request As PelnoVik.RS_UnitPricing.ExecuteSBLMaturityRequest) As PelnoVik.RS_UnitPricing.ExecuteSBLMaturityResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.ExecuteSBLMaturity
            Return MyBase.Channel.ExecuteSBLMaturity(request)
        End Function
        
        ''' <summary>
        ''' Recall date before settle date, then the parcel ID, a Double quantity and an Integer.
        ''' The result is a Boolean with no accompanying message.
        ''' </summary>
        Public Function ExecuteSBLMaturity(ByVal v_dtRecallDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sParcelID As String, ByVal v_dRecallQty As Double, ByVal v_iRecallReturn As Integer) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.ExecuteSBLMaturityRequest = New PelnoVik.RS_UnitPricing.ExecuteSBLMaturityRequest()
            inValue.v_dtRecallDate = v_dtRecallDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dRecallQty = v_dRecallQty
            inValue.v_iRecallReturn = v_iRecallReturn
            Dim retVal As PelnoVik.RS_UnitPricing.ExecuteSBLMaturityResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).ExecuteSBLMaturity(inValue)
            Return retVal.ExecuteSBLMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetSBLTotalMaturedUnitByMasterID(ByVal request As PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDRequest) As PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetSBLTotalMaturedUnitByMasterID
            Return MyBase.Channel.GetSBLTotalMaturedUnitByMasterID(request)
        End Function
        
        ''' <summary>
        ''' Returns a Double read directly from the response; the master ID is the only input.
        ''' </summary>
        Public Function GetSBLTotalMaturedUnitByMasterID(ByVal v_sMasterID As String) As Double
            Dim inValue As PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDRequest = New PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDRequest()
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As PelnoVik.RS_UnitPricing.GetSBLTotalMaturedUnitByMasterIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetSBLTotalMaturedUnitByMasterID(inValue)
            Return retVal.GetSBLTotalMaturedUnitByMasterIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_GetCLAByParcelID(ByVal request As PelnoVik.RS_UnitPricing.GetCLAByParcelIDRequest) As PelnoVik.RS_UnitPricing.GetCLAByParcelIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetCLAByParcelID
            Return MyBase.Channel.GetCLAByParcelID(request)
        End Function
        
        ''' <summary>
        ''' Returns the String result for one parcel ID; a Nothing result reaches the caller
        ''' unchanged.
        ''' </summary>
        Public Function GetCLAByParcelID(ByVal v_sParcelID As String) As String
            Dim inValue As PelnoVik.RS_UnitPricing.GetCLAByParcelIDRequest = New PelnoVik.RS_UnitPricing.GetCLAByParcelIDRequest()
            inValue.v_sParcelID = v_sParcelID
            Dim retVal As PelnoVik.RS_UnitPricing.GetCLAByParcelIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetCLAByParcelID(inValue)
            Return retVal.GetCLAByParcelIDResult
        End Function
        
        ''' <summary>
        ''' Has no message objects and takes no arguments: a direct channel call, like CalRatio. As
        ''' a Sub, it reports failure only by exception.
        ''' </summary>
        Public Sub RollSBLMaturityInterest() Implements PelnoVik.RS_UnitPricing.ITransactionService.RollSBLMaturityInterest
            MyBase.Channel.RollSBLMaturityInterest
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSBLHoldingView(ByVal request As PelnoVik.RS_UnitPricing.GetSBLHoldingViewRequest) As PelnoVik.RS_UnitPricing.GetSBLHoldingViewResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetSBLHoldingView
            Return MyBase.Channel.GetSBLHoldingView(request)
        End Function
        
        ''' <summary>
        ''' Fund before stock, like GetTotalSBLUnitByFundByStock and unlike
        ''' GetLorvoVexPositionTrn_SBL_Outstanding.
        ''' </summary>
        Public Function GetSBLHoldingView(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As PelnoVik.RS_UnitPricing.dsProLenBo.sp_SBLHoldingViewDataTable
            ' The response's Result field is returned as is.
            Dim inValue As PelnoVik.RS_UnitPricing.GetSBLHoldingViewRequest = New PelnoVik.RS_UnitPricing.GetSBLHoldingViewRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetSBLHoldingViewResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetSBLHoldingView(inValue)
            Return retVal.GetSBLHoldingViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSBLInterestByMasterIDDate(ByVal request As PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateRequest) As PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetSBLInterestByMasterIDDate
            Return MyBase.Channel.GetSBLInterestByMasterIDDate(request)
        End Function
        
        ''' <summary>
        ''' Master ID, interest Date and a Double quantity go out; a Double comes back. Nothing is
        ''' written back into the arguments.
        ''' </summary>
        Public Function GetSBLInterestByMasterIDDate(ByVal v_sMasterID As String, ByVal v_dtInterestDate As Date, ByVal v_dMaturedQuantity As Double) As Double
            Dim inValue As PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateRequest = New PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dtInterestDate = v_dtInterestDate
            inValue.v_dMaturedQuantity = v_dMaturedQuantity
            Dim retVal As PelnoVik.RS_UnitPricing.GetSBLInterestByMasterIDDateResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetSBLInterestByMasterIDDate(inValue)
            Return retVal.GetSBLInterestByMasterIDDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IncomeAdjUpdateTran(ByVal request As PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranRequest) As PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.IncomeAdjUpdateTran
            Return MyBase.Channel.IncomeAdjUpdateTran(request)
        End Function
        
        ''' <summary>
        ''' Twenty-one arguments, sixteen of them consecutive Doubles (v_SCGrossProceed through
        ''' v_CummCost), so a misplaced value compiles silently. IncomeAdjSplitTran below has an
        ''' identical signature but calls a different operation, so a swapped method name also
        ''' compiles. The String result is the only output.
        ''' </summary>
        Public Function IncomeAdjUpdateTran(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double, ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double, ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double, ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date) As String
            Dim inValue As PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranRequest = New PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_SCGrossProceed = v_SCGrossProceed
            inValue.v_SCNetProceed = v_SCNetProceed
            inValue.v_BrokerageFee = v_BrokerageFee
            inValue.v_ClearingFee = v_ClearingFee
            inValue.v_StampDuty = v_StampDuty
            inValue.v_OtherFee = v_OtherFee
            inValue.v_VAT = v_VAT
            inValue.v_TranProceed = v_TranProceed
            inValue.v_TranIncome = v_TranIncome
            inValue.v_TranGains = v_TranGains
            inValue.v_TranAmortAccre = v_TranAmortAccre
            inValue.v_TranExpenses = v_TranExpenses
            inValue.v_TranBuyCapital = v_TranBuyCapital
            inValue.v_CummFV = v_CummFV
            inValue.v_TranPreAcq = v_TranPreAcq
            inValue.v_CummCost = v_CummCost
            inValue.v_Remarks = v_Remarks
            inValue.v_chkBackDated = v_chkBackDated
            inValue.v_AccDate = v_AccDate
            inValue.v_RevDate = v_RevDate
            Dim retVal As PelnoVik.RS_UnitPricing.IncomeAdjUpdateTranResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).IncomeAdjUpdateTran(inValue)
            Return retVal.IncomeAdjUpdateTranResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IncomeAdjSplitTran(ByVal request As PelnoVik.RS_UnitPricing.IncomeAdjSplitTranRequest) As PelnoVik.RS_UnitPricing.IncomeAdjSplitTranResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.IncomeAdjSplitTran
            Return MyBase.Channel.IncomeAdjSplitTran(request)
        End Function
        
        ''' <summary>
        ''' Parameter for parameter the same as IncomeAdjUpdateTran; only the request type, and so
        ''' the operation, differs. See there for the ordering hazard.
        ''' </summary>
        Public Function IncomeAdjSplitTran(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double, ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double, ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double, ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date) As String
            Dim inValue As PelnoVik.RS_UnitPricing.IncomeAdjSplitTranRequest = New PelnoVik.RS_UnitPricing.IncomeAdjSplitTranRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_SCGrossProceed = v_SCGrossProceed
            inValue.v_SCNetProceed = v_SCNetProceed
            inValue.v_BrokerageFee = v_BrokerageFee
            inValue.v_ClearingFee = v_ClearingFee
            inValue.v_StampDuty = v_StampDuty
            inValue.v_OtherFee = v_OtherFee
            inValue.v_VAT = v_VAT
            inValue.v_TranProceed = v_TranProceed
            inValue.v_TranIncome = v_TranIncome
            inValue.v_TranGains = v_TranGains
            inValue.v_TranAmortAccre = v_TranAmortAccre
            inValue.v_TranExpenses = v_TranExpenses
            inValue.v_TranBuyCapital = v_TranBuyCapital
            inValue.v_CummFV = v_CummFV
            inValue.v_TranPreAcq = v_TranPreAcq
            inValue.v_CummCost = v_CummCost
            inValue.v_Remarks = v_Remarks
            inValue.v_chkBackDated = v_chkBackDated
            inValue.v_AccDate = v_AccDate
            inValue.v_RevDate = v_RevDate
            Dim retVal As PelnoVik.RS_UnitPricing.IncomeAdjSplitTranResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).IncomeAdjSplitTran(inValue)
            Return retVal.IncomeAdjSplitTranResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoDORDAVIOTransactionTrn_Error(ByVal request As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorRequest) As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetFoDORDAVIOTransactionTrn_Error
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrn_Error(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns FoDORDAVIOTransactionTrnDataTable from DsProGenFo, the same type
        ''' that UpdateFoDORDAVIOTransactionTrn accepts and ValidateXenosImportData round-trips.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrn_Error() As PelnoVik.RS_UnitPricing.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorRequest = New PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrn_ErrorResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetFoDORDAVIOTransactionTrn_Error(inValue)
            Return retVal.GetFoDORDAVIOTransactionTrn_ErrorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_UnitPricing_ITransactionService_UpdateFoDORDAVIOTransactionTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateFoDORDAVIOTransactionTrnRequest) As PelnoVik.RS_UnitPricing.UpdateFoDORDAVIOTransactionTrnResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateFoDORDAVIOTransactionTrn
            Return MyBase.Channel.UpdateFoDORDAVIOTransactionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the typed table and returns nothing, so the caller's table is left as it was.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOTransactionTrn(ByVal v_DT As PelnoVik.RS_UnitPricing.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateFoDORDAVIOTransactionTrnRequest = New PelnoVik.RS_UnitPricing.UpdateFoDORDAVIOTransactionTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateFoDORDAVIOTransactionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' A direct channel call like CalRatio, and its count comes back as a Double, while
        ''' GetXenosSchedulerExceptionCount returns an Integer.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrn_ErrorCount() As Double Implements PelnoVik.RS_UnitPricing.ITransactionService.GetFoDORDAVIOTransactionTrn_ErrorCount
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrn_ErrorCount
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateXenosImportData(ByVal request As PelnoVik.RS_UnitPricing.ValidateXenosImportDataRequest) As PelnoVik.RS_UnitPricing.ValidateXenosImportDataResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.ValidateXenosImportData
            Return MyBase.Channel.ValidateXenosImportData(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef. The table goes out in the request, and afterwards the caller's variable
        ''' is reassigned to the table carried back in the response. Any other reference the caller
        ''' holds to the table it passed in is not updated by this method. v_bFix is sent as is.
        ''' </summary>
        Public Sub ValidateXenosImportData(ByRef r_DT As PelnoVik.RS_UnitPricing.DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_bFix As Boolean)
            Dim inValue As PelnoVik.RS_UnitPricing.ValidateXenosImportDataRequest = New PelnoVik.RS_UnitPricing.ValidateXenosImportDataRequest()
            inValue.r_DT = r_DT
            inValue.v_bFix = v_bFix
            Dim retVal As PelnoVik.RS_UnitPricing.ValidateXenosImportDataResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).ValidateXenosImportData(inValue)
            ' Reached only when the call returns; on an exception the caller's variable still
            ' points to the table it passed in.
            r_DT = retVal.r_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC(ByVal request As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest) As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetFoDORDAVIOTransactionTrnByUploadFlagEXC
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrnByUploadFlagEXC(request)
        End Function
        
        ''' <summary>
        ''' Empty request; returns FoDORDAVIOTransactionTrnDataTable.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC() As PelnoVik.RS_UnitPricing.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest = New PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetFoDORDAVIOTransactionTrnByUploadFlagEXC(inValue)
            Return retVal.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(ByVal request As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest) As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GetFoDORDAVIOTransactionTrnByUploadFlagEXC, through a different
        ''' operation.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload() As PelnoVik.RS_UnitPricing.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest = New PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(inValue)
            Return retVal.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportFromProgramInvestorTranUploadFile(ByVal request As PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileRequest) As PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.ImportFromProgramInvestorTranUploadFile
            Return MyBase.Channel.ImportFromProgramInvestorTranUploadFile(request)
        End Function
        
        ''' <summary>
        ''' Eighteen arguments: an untyped DataTable, four stock-code Strings, two Dates, a buy/sell
        ''' String, eight pool Doubles, then pool fund and broker Strings. The eight Doubles run
        ''' price, unit, NP, SD, CF, BF, ST, GP, and any two can be swapped without a compile error.
        ''' The Boolean result is the only output.
        ''' </summary>
        Public Function ImportFromProgramInvestorTranUploadFile(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCodeMarket As String, ByVal v_sStockCodeUT As String, ByVal v_sStockCodePM As String, ByVal v_sStockCodePI As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate_PI As Date, ByVal v_sBuySell As String, ByVal v_dPoolPrice As Double, ByVal v_dPoolUnit As Double, ByVal v_dPoolNP As Double, ByVal v_dPoolSD As Double, ByVal v_dPoolCF As Double, ByVal v_dPoolBF As Double, ByVal v_dPoolST As Double, ByVal v_dPoolGP As Double, ByVal v_sPoolFund As String, ByVal v_sBroker As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileRequest = New PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCodeMarket = v_sStockCodeMarket
            inValue.v_sStockCodeUT = v_sStockCodeUT
            inValue.v_sStockCodePM = v_sStockCodePM
            inValue.v_sStockCodePI = v_sStockCodePI
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettleDate_PI = v_dtSettleDate_PI
            inValue.v_sBuySell = v_sBuySell
            inValue.v_dPoolPrice = v_dPoolPrice
            inValue.v_dPoolUnit = v_dPoolUnit
            inValue.v_dPoolNP = v_dPoolNP
            inValue.v_dPoolSD = v_dPoolSD
            inValue.v_dPoolCF = v_dPoolCF
            inValue.v_dPoolBF = v_dPoolBF
            inValue.v_dPoolST = v_dPoolST
            inValue.v_dPoolGP = v_dPoolGP
            inValue.v_sPoolFund = v_sPoolFund
            inValue.v_sBroker = v_sBroker
            Dim retVal As PelnoVik.RS_UnitPricing.ImportFromProgramInvestorTranUploadFileResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).ImportFromProgramInvestorTranUploadFile(inValue)
            Return retVal.ImportFromProgramInvestorTranUploadFileResult
        End Function
        
        ''' <summary>
        ''' A direct channel call whose ByRef r_iRec is passed straight through to the contract
        ''' method. Unlike the message-based overloads, there is no request or response field in
        ''' between, and the value written back comes from the channel call itself.
        ''' </summary>
        Public Sub GetAMLTransactionMonitoring(ByVal v_dtEndDate As Date, ByRef r_iRec As Integer) Implements PelnoVik.RS_UnitPricing.ITransactionService.GetAMLTransactionMonitoring
            MyBase.Channel.GetAMLTransactionMonitoring(v_dtEndDate, r_iRec)
        End Sub
        
        ''' <summary>
        ''' A direct channel call returning an Integer, which differs from the Double that
        ''' GetFoDORDAVIOTransactionTrn_ErrorCount returns.
        ''' </summary>
        Public Function GetXenosSchedulerExceptionCount() As Integer Implements PelnoVik.RS_UnitPricing.ITransactionService.GetXenosSchedulerExceptionCount
            Return MyBase.Channel.GetXenosSchedulerExceptionCount
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetXenosSchedulerException(ByVal request As PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionRequest) As PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetXenosSchedulerException
            Return MyBase.Channel.GetXenosSchedulerException(request)
        End Function
        
        ''' <summary>
        ''' No arguments. The result is an audit-log table from dsCALSAVOGeneral, not a transaction
        ''' table.
        ''' </summary>
        Public Function GetXenosSchedulerException() As PelnoVik.RS_UnitPricing.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            ' The request is empty; every call fetches a fresh table.
            Dim inValue As PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionRequest = New PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetXenosSchedulerExceptionResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetXenosSchedulerException(inValue)
            Return retVal.GetXenosSchedulerExceptionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPosTrnForEditingScreen(ByVal request As PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenRequest) As PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.GetPosTrnForEditingScreen
            Return MyBase.Channel.GetPosTrnForEditingScreen(request)
        End Function
        
        ''' <summary>
        ''' Transaction code, then two Dates (accounting before end), then account and fund Strings;
        ''' the result is LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Function GetPosTrnForEditingScreen(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal v_sFund As String) As PelnoVik.RS_UnitPricing.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenRequest = New PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_UnitPricing.GetPosTrnForEditingScreenResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).GetPosTrnForEditingScreen(inValue)
            Return retVal.GetPosTrnForEditingScreenResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateTransactionBatchID(ByVal request As PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDRequest) As PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDResponse Implements PelnoVik.RS_UnitPricing.ITransactionService.UpdateTransactionBatchID
            Return MyBase.Channel.UpdateTransactionBatchID(request)
        End Function
        
        ''' <summary>
        ''' Two ByRef Strings both make the round trip. Their incoming values are sent, and
        ''' afterwards both are replaced from the response in the order batch ID then error text.
        ''' The Boolean result is returned last. If the call throws, neither variable changes. The
        ''' untyped table is named v_sDT despite its String-style prefix.
        ''' </summary>
        Public Function UpdateTransactionBatchID(ByVal v_sDT As System.Data.DataTable, ByRef v_sBatchID As String, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDRequest = New PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDRequest()
            inValue.v_sDT = v_sDT
            inValue.v_sBatchID = v_sBatchID
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateTransactionBatchIDResponse = CType(Me,PelnoVik.RS_UnitPricing.ITransactionService).UpdateTransactionBatchID(inValue)
            ' The batch ID is overwritten even when the result is False, so callers should check
            ' the Boolean before trusting the returned ID.
            v_sBatchID = retVal.v_sBatchID
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.UpdateTransactionBatchIDResult
        End Function
    End Class
End Namespace
