Option Strict Off
Option Explicit On

Namespace RS_Transaction
    ''' <summary>
    ''' Exposes the remote transaction service's operations as ordinary .NET methods by forwarding
    ''' each call over the WCF channel that ClientBase builds for the ITransactionService contract.
    ''' Most operations come in pairs. A flattened public method copies its arguments one by one
    ''' into a request message object. It then calls the matching explicit interface member through
    ''' a cast of Me, and finally unpacks the return value and any ByRef outputs from the response
    ''' message. The interface member only hands the request to MyBase.Channel. A few operations
    ''' with plain signatures skip the message objects and call the channel directly, and the only
    ''' state is the channel and endpoint held by the base class, fixed by whichever constructor
    ''' built the client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TransactionServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Transaction.ITransactionService)
        Implements PelnoVik.RS_Transaction.ITransactionService
        
        ''' <summary>
        ''' Takes the binding and address from the client section of the application configuration
        ''' for this contract. The base class decides which configured endpoint that is, so the
        ''' configuration has to identify one unambiguously for the client to be usable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the client endpoint whose name matches endpointConfigurationName. Binding,
        ''' behaviours and address all come from that configuration element, so a misspelt name
        ''' fails inside the base constructor rather than on the first operation call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint element for binding and behaviours, but replaces its configured
        ''' address with the URI text in remoteAddress. This lets one configuration entry serve
        ''' several servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address arrives as an EndpointAddress. That type
        ''' can also carry identity and address headers, which a plain URI string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration at all. Every setting the channel uses
        ''' (security, timeouts, message size limits) comes from the supplied binding object, so
        ''' oversized responses such as large DataTables depend on that binding's quotas.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract member. It sends a fully built request message
        ''' and returns the raw response without unpacking anything. The Advanced browsable state
        ''' hides this overload from default IntelliSense lists, steering callers to the flattened
        ''' overload below. The same two-member pattern repeats for almost every operation in this
        ''' class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EqtDeal(ByVal request As PelnoVik.RS_Transaction.EqtDealRequest) As PelnoVik.RS_Transaction.EqtDealResponse Implements PelnoVik.RS_Transaction.ITransactionService.EqtDeal
            Return MyBase.Channel.EqtDeal(request)
        End Function
        
        ''' <summary>
        ''' Takes 33 values, every one copied into a field of the same name on EqtDealRequest, and
        ''' returns the Boolean EqtDealResult. v_sErrMsg is the only ByRef parameter and travels
        ''' both ways. The caller's current text is sent in the request before the service's text
        ''' replaces it, so a message left over from an earlier call goes out with the new request.
        ''' </summary>
        Public Function EqtDeal(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_VATF As Double, ByVal v_SalesTax As Double, ByVal v_TransactionLevy As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, ByVal v_Status As String, ByRef v_sErrMsg As String, ByVal v_sSellMasterID As String) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.EqtDealRequest = New PelnoVik.RS_Transaction.EqtDealRequest()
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
            inValue.v_sErrMsg = v_sErrMsg
            inValue.v_sSellMasterID = v_sSellMasterID
            ' Routing through the interface cast instead of Channel sends the request through the
            ' explicit member above, so both overloads share one send path. If the channel throws
            ' (a service fault or a communication error), the two lines after this never run and
            ' the caller's v_sErrMsg keeps the value it had before the call.
            Dim retVal As PelnoVik.RS_Transaction.EqtDealResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).EqtDeal(inValue)
            ' The message is copied out before the result is returned, so the caller receives the
            ' service's text whichever Boolean comes back. For example, a response holding False
            ' and the text "x" leaves v_sErrMsg = "x" and the method returns False.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.EqtDealResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for UpdateEqtTransaction; it forwards the request message
        ''' unchanged and returns the response message as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateEqtTransaction(ByVal request As PelnoVik.RS_Transaction.UpdateEqtTransactionRequest) As PelnoVik.RS_Transaction.UpdateEqtTransactionResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateEqtTransaction
            Return MyBase.Channel.UpdateEqtTransaction(request)
        End Function
        
        ''' <summary>
        ''' Packs 57 ByVal values into UpdateEqtTransactionRequest in the same order they are
        ''' declared, and returns the service's string result. No parameter is ByRef, so nothing
        ''' flows back except that string, and the caller's variables are never modified. Adding a
        ''' field to the contract means adding a parameter here and one assignment in the list
        ''' below, or the new field is sent at its default value.
        ''' </summary>
        Public Function UpdateEqtTransaction(ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, ByVal v_dSCNetProceed As Double, ByVal v_sCouterPartyCode As String, ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_dOtherFee As Double, ByVal v_dGSTRevCharge As Double, ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double, ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dRatio As Double, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double, ByVal v_dTEDividendRate As Double, ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer, ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dVAT As Double, ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String, ByVal v_sSourceMasterID As String, ByVal v_bSkipRollEQT As Boolean, ByVal v_sParcelID As String, ByVal v_dFCCustodianFee As Double, ByVal v_sCustCurrency As String, ByVal v_sBankAccNo As String) As String
            Dim inValue As PelnoVik.RS_Transaction.UpdateEqtTransactionRequest = New PelnoVik.RS_Transaction.UpdateEqtTransactionRequest()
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
            ' The response carries only the string result for this operation. The response object
            ' is dropped as soon as UpdateEqtTransactionResult has been read.
            Dim retVal As PelnoVik.RS_Transaction.UpdateEqtTransactionResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateEqtTransaction(inValue)
            Return retVal.UpdateEqtTransactionResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for TransferGridViewTable; the request, including the grid
        ''' DataTable, goes to the channel exactly as the caller built it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TransferGridViewTable(ByVal request As PelnoVik.RS_Transaction.TransferGridViewTableRequest) As PelnoVik.RS_Transaction.TransferGridViewTableResponse Implements PelnoVik.RS_Transaction.ITransactionService.TransferGridViewTable
            Return MyBase.Channel.TransferGridViewTable(request)
        End Function
        
        ''' <summary>
        ''' Sends the DataTable dtGridView together with 19 scalar values and the ByRef s_ErrMsg, 21
        ''' request fields in all. Only two things are read back: s_ErrMsg and the Integer
        ''' TransferGridViewTableResult. The response carries no table for this method, so the
        ''' caller's dtGridView variable is not reassigned here.
        ''' </summary>
        Public Function TransferGridViewTable(ByVal dtGridView As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettlementDate As Date, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_sDealerKeyInBy As String, ByVal v_dtAccDate As Date, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dtMaturityDate As Date, ByVal v_iTBasis As Integer, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_sEvtID As String, ByVal v_iByGrossProceed As Integer, ByRef s_ErrMsg As String) As Integer
            Dim inValue As PelnoVik.RS_Transaction.TransferGridViewTableRequest = New PelnoVik.RS_Transaction.TransferGridViewTableRequest()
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
            ' The caller's incoming message text is placed in the request as well, following the
            ' same two-way ByRef treatment used for v_sErrMsg in EqtDeal.
            inValue.s_ErrMsg = s_ErrMsg
            Dim retVal As PelnoVik.RS_Transaction.TransferGridViewTableResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).TransferGridViewTable(inValue)
            ' Copied back before the Integer is returned. If the call throws, neither the message
            ' nor a count reaches the caller.
            s_ErrMsg = retVal.s_ErrMsg
            Return retVal.TransferGridViewTableResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for RollEQTCorpEvt. Its response type exists even though the
        ''' flattened wrapper below is a Sub, which is what makes this a request-reply operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RollEQTCorpEvt(ByVal request As PelnoVik.RS_Transaction.RollEQTCorpEvtRequest) As PelnoVik.RS_Transaction.RollEQTCorpEvtResponse Implements PelnoVik.RS_Transaction.ITransactionService.RollEQTCorpEvt
            Return MyBase.Channel.RollEQTCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Copies eight values, including the two Boolean switches v_bManAccDate and v_bManualCal,
        ''' into the request. There is no return value or ByRef output, so the caller learns about
        ''' failure only through an exception raised by the channel.
        ''' </summary>
        Public Sub RollEQTCorpEvt(ByVal v_sEvtDecID As String, ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sEntStockCode As String, ByVal v_bManAccDate As Boolean, ByVal v_bManualCal As Boolean)
            Dim inValue As PelnoVik.RS_Transaction.RollEQTCorpEvtRequest = New PelnoVik.RS_Transaction.RollEQTCorpEvtRequest()
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sEntStockCode = v_sEntStockCode
            inValue.v_bManAccDate = v_bManAccDate
            inValue.v_bManualCal = v_bManualCal
            ' The response object returned by the interface member is ignored. Because the
            ' operation is request-reply, the call still blocks until the service replies, so the
            ' Sub returns only after the service has finished or failed.
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).RollEQTCorpEvt(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for GetTranByUTAccPayDate; passes the two-date request straight
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTranByUTAccPayDate(ByVal request As PelnoVik.RS_Transaction.GetTranByUTAccPayDateRequest) As PelnoVik.RS_Transaction.GetTranByUTAccPayDateResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTranByUTAccPayDate
            Return MyBase.Channel.GetTranByUTAccPayDate(request)
        End Function
        
        ''' <summary>
        ''' Sends the two dates v_dtValDate and v_dtLstValDate and returns the typed
        ''' v_LorvoVexPositionTrnDataTable from RS_JALVIVIK.DsProGenBo. Which date acts as the lower
        ''' bound is decided by the service, so swapping the arguments changes the query rather than
        ''' raising an error here.
        ''' </summary>
        Public Function GetTranByUTAccPayDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTranByUTAccPayDateRequest = New PelnoVik.RS_Transaction.GetTranByUTAccPayDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstValDate = v_dtLstValDate
            Dim retVal As PelnoVik.RS_Transaction.GetTranByUTAccPayDateResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTranByUTAccPayDate(inValue)
            Return retVal.GetTranByUTAccPayDateResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetUTTBBy2SpecDate; forwards the request message as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTTBBy2SpecDate(ByVal request As PelnoVik.RS_Transaction.GetUTTBBy2SpecDateRequest) As PelnoVik.RS_Transaction.GetUTTBBy2SpecDateResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetUTTBBy2SpecDate
            Return MyBase.Channel.GetUTTBBy2SpecDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two date parameters as GetTranByUTAccPayDate but calls a different
        ''' operation and returns a different table type, v_LorvoVexDailyTBMstDataTable. Callers
        ''' must not assume the two results share columns.
        ''' </summary>
        Public Function GetUTTBBy2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As RS_JALVIVIK.DsProGenBo.v_LorvoVexDailyTBMstDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetUTTBBy2SpecDateRequest = New PelnoVik.RS_Transaction.GetUTTBBy2SpecDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstValDate = v_dtLstValDate
            Dim retVal As PelnoVik.RS_Transaction.GetUTTBBy2SpecDateResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetUTTBBy2SpecDate(inValue)
            Return retVal.GetUTTBBy2SpecDateResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetEvtDeclareIDLookUp; forwards the two-field request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEvtDeclareIDLookUp(ByVal request As PelnoVik.RS_Transaction.GetEvtDeclareIDLookUpRequest) As PelnoVik.RS_Transaction.GetEvtDeclareIDLookUpResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetEvtDeclareIDLookUp
            Return MyBase.Channel.GetEvtDeclareIDLookUp(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are strings. v_sSelectTop is declared as String rather than a number, so
        ''' the caller's text is sent exactly as given with no parsing or range check on this side.
        ''' The result is the typed pBoEqtEvtDeclareTrnLookUpDataTable from RS_MelbeVel.DsProEqtBo.
        ''' </summary>
        Public Function GetEvtDeclareIDLookUp(ByVal v_EvtDeclareID As String, ByVal v_sSelectTop As String) As RS_MelbeVel.DsProEqtBo.pBoEqtEvtDeclareTrnLookUpDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetEvtDeclareIDLookUpRequest = New PelnoVik.RS_Transaction.GetEvtDeclareIDLookUpRequest()
            inValue.v_EvtDeclareID = v_EvtDeclareID
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_Transaction.GetEvtDeclareIDLookUpResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetEvtDeclareIDLookUp(inValue)
            Return retVal.GetEvtDeclareIDLookUpResult
        End Function
        
        ''' <summary>
        ''' Its name differs from the contract operation, but the Implements clause binds it to
        ''' ITransactionService.GetEvtDeclareTrnByID. Calls made through the interface reach this
        ''' member, while the class itself exposes GetEvtDeclareTrnByID only as the flattened
        ''' overload below. The same renaming appears on several other explicit members in this
        ''' class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetEvtDeclareTrnByID(ByVal request As PelnoVik.RS_Transaction.GetEvtDeclareTrnByIDRequest) As PelnoVik.RS_Transaction.GetEvtDeclareTrnByIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetEvtDeclareTrnByID
            Return MyBase.Channel.GetEvtDeclareTrnByID(request)
        End Function
        
        ''' <summary>
        ''' Wraps a single ID string and returns the BoEqtEvtDeclareTrnDataTable for it. This is the
        ''' same table type that GetBoEqtEvtDeclareTrnByExeDate returns and UpdateEqtCorpEvt
        ''' accepts, so one table can be fetched here, edited, and sent back through
        ''' UpdateEqtCorpEvt.
        ''' </summary>
        Public Function GetEvtDeclareTrnByID(ByVal v_sEvtdeclareID As String) As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetEvtDeclareTrnByIDRequest = New PelnoVik.RS_Transaction.GetEvtDeclareTrnByIDRequest()
            inValue.v_sEvtdeclareID = v_sEvtdeclareID
            Dim retVal As PelnoVik.RS_Transaction.GetEvtDeclareTrnByIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetEvtDeclareTrnByID(inValue)
            Return retVal.GetEvtDeclareTrnByIDResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetEvtDeclareTrnListNStatus; forwards the request without
        ''' change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEvtDeclareTrnListNStatus(ByVal request As PelnoVik.RS_Transaction.GetEvtDeclareTrnListNStatusRequest) As PelnoVik.RS_Transaction.GetEvtDeclareTrnListNStatusResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetEvtDeclareTrnListNStatus
            Return MyBase.Channel.GetEvtDeclareTrnListNStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends an execution date and an integer cycle number and returns the typed
        ''' pBoEqtEvtDeclareTrnSelectStatusDataTable. v_iCycle is passed as given, so any integer,
        ''' including zero or a negative value, reaches the service unchecked.
        ''' </summary>
        Public Function GetEvtDeclareTrnListNStatus(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer) As RS_MelbeVel.DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetEvtDeclareTrnListNStatusRequest = New PelnoVik.RS_Transaction.GetEvtDeclareTrnListNStatusRequest()
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_Transaction.GetEvtDeclareTrnListNStatusResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetEvtDeclareTrnListNStatus(inValue)
            Return retVal.GetEvtDeclareTrnListNStatusResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetCurEqtCorpList; the four-field request goes to the
        ''' channel untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurEqtCorpList(ByVal request As PelnoVik.RS_Transaction.GetCurEqtCorpListRequest) As PelnoVik.RS_Transaction.GetCurEqtCorpListResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetCurEqtCorpList
            Return MyBase.Channel.GetCurEqtCorpList(request)
        End Function
        
        ''' <summary>
        ''' Combines the Boolean v_bMstHolding with a history date and two codes, stock and rights.
        ''' The result is RS_JALVIVIK's pLorvoVexPositionMstHstSelectCurCorpDataTable. The Boolean
        ''' is sent as a plain flag, and how it changes the selection is decided entirely by the
        ''' service.
        ''' </summary>
        Public Function GetCurEqtCorpList(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String, ByVal v_sRightsCode As String) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectCurCorpDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetCurEqtCorpListRequest = New PelnoVik.RS_Transaction.GetCurEqtCorpListRequest()
            inValue.v_bMstHolding = v_bMstHolding
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sRightsCode = v_sRightsCode
            Dim retVal As PelnoVik.RS_Transaction.GetCurEqtCorpListResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetCurEqtCorpList(inValue)
            Return retVal.GetCurEqtCorpListResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetAfterCorpEvtList; forwards the 19-field request as
        ''' built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAfterCorpEvtList(ByVal request As PelnoVik.RS_Transaction.GetAfterCorpEvtListRequest) As PelnoVik.RS_Transaction.GetAfterCorpEvtListResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetAfterCorpEvtList
            Return MyBase.Channel.GetAfterCorpEvtList(request)
        End Function
        
        ''' <summary>
        ''' Sends 19 values describing a corporate event: rates, rounding settings, dates, a
        ''' settlement currency and several integer and Boolean switches. v_dRatio is the only
        ''' Decimal among them; the other rates and prices are Double. The result is an untyped
        ''' System.Data.DataTable, so callers have to read its columns by name, and a column renamed
        ''' on the service side only shows up as a runtime error in the caller.
        ''' </summary>
        Public Function GetAfterCorpEvtList(ByVal v_sStockCode As String, ByVal v_sEntStokCode As String, ByVal v_sTrnCode As String, ByVal v_dtExDate As Date, ByVal v_dExePrice As Double, ByVal v_dRatio As Decimal, ByVal v_dTaxableRate As Double, ByVal v_dTaxExemptRate As Double, ByVal v_dTaxRate As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOption As Integer, ByVal v_iTBasis As Integer, ByVal v_bLiveMode As Boolean, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurr As String, ByVal v_iByGrossProceed As Integer) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_Transaction.GetAfterCorpEvtListRequest = New PelnoVik.RS_Transaction.GetAfterCorpEvtListRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sEntStokCode = v_sEntStokCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtExDate = v_dtExDate
            inValue.v_dExePrice = v_dExePrice
            ' Option Strict Off is set for this file, so any numeric conversion this assignment
            ' may need happens implicitly rather than being flagged at compile time.
            inValue.v_dRatio = v_dRatio
            inValue.v_dTaxableRate = v_dTaxableRate
            inValue.v_dTaxExemptRate = v_dTaxExemptRate
            inValue.v_dTaxRate = v_dTaxRate
            inValue.v_iRoundDecPoint = v_iRoundDecPoint
            inValue.v_iRoundOption = v_iRoundOption
            inValue.v_iTBasis = v_iTBasis
            ' v_bLiveMode goes out as a plain flag; this client adds no behaviour of its own for
            ' either value.
            inValue.v_bLiveMode = v_bLiveMode
            inValue.v_dOthDivFeeRate = v_dOthDivFeeRate
            inValue.v_dReinvestPrice = v_dReinvestPrice
            inValue.v_dtReinvestDate = v_dtReinvestDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_iByGrossProceed = v_iByGrossProceed
            Dim retVal As PelnoVik.RS_Transaction.GetAfterCorpEvtListResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetAfterCorpEvtList(inValue)
            Return retVal.GetAfterCorpEvtListResult
        End Function
        
        ''' <summary>
        ''' One of the operations with no message contract. The five arguments go directly to the
        ''' channel, and the Decimal result comes straight back. No ratio arithmetic happens on the
        ''' client: for example, passing 10 and 1 only sends those numbers, and the returned Decimal
        ''' is whatever the service computes. Because this member is both the interface
        ''' implementation and the public method, there is only one CalRatio overload.
        ''' </summary>
        Public Function CalRatio(ByVal v_iRatioType As Integer, ByVal v_dOldUnit1 As Decimal, ByVal v_dNewBonusUnit As Decimal, ByVal v_dOldUnit2 As Decimal, ByVal v_dTotalUnit As Decimal) As Decimal Implements PelnoVik.RS_Transaction.ITransactionService.CalRatio
            Return MyBase.Channel.CalRatio(v_iRatioType, v_dOldUnit1, v_dNewBonusUnit, v_dOldUnit2, v_dTotalUnit)
        End Function
        
        ''' <summary>
        ''' Explicit contract member for UpdateEqtCorpEvt; hands the table-carrying request to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateEqtCorpEvt(ByVal request As PelnoVik.RS_Transaction.UpdateEqtCorpEvtRequest) As PelnoVik.RS_Transaction.UpdateEqtCorpEvtResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateEqtCorpEvt
            Return MyBase.Channel.UpdateEqtCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoEqtEvtDeclareTrnDataTable together with v_bNewRecFlag and returns the
        ''' service's string result. The flag travels separately from the table, so the caller has
        ''' to set it to match the rows it is sending; nothing here checks the rows' state against
        ''' the flag.
        ''' </summary>
        Public Function UpdateEqtCorpEvt(ByVal v_DTEqtCorpEvt As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable, ByVal v_bNewRecFlag As Boolean) As String
            Dim inValue As PelnoVik.RS_Transaction.UpdateEqtCorpEvtRequest = New PelnoVik.RS_Transaction.UpdateEqtCorpEvtRequest()
            inValue.v_DTEqtCorpEvt = v_DTEqtCorpEvt
            inValue.v_bNewRecFlag = v_bNewRecFlag
            Dim retVal As PelnoVik.RS_Transaction.UpdateEqtCorpEvtResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateEqtCorpEvt(inValue)
            Return retVal.UpdateEqtCorpEvtResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetUnDeclareCorpEvt; forwards the empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnDeclareCorpEvt(ByVal request As PelnoVik.RS_Transaction.GetUnDeclareCorpEvtRequest) As PelnoVik.RS_Transaction.GetUnDeclareCorpEvtResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetUnDeclareCorpEvt
            Return MyBase.Channel.GetUnDeclareCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. It still builds an empty GetUnDeclareCorpEvtRequest because the
        ''' contract operation is defined over a request message. The result is RS_MelbeVel's
        ''' BoEqtEvtDecTmpDataTable.
        ''' </summary>
        Public Function GetUnDeclareCorpEvt() As RS_MelbeVel.DsProEqtBo.BoEqtEvtDecTmpDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetUnDeclareCorpEvtRequest = New PelnoVik.RS_Transaction.GetUnDeclareCorpEvtRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetUnDeclareCorpEvtResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetUnDeclareCorpEvt(inValue)
            Return retVal.GetUnDeclareCorpEvtResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.DeleteUnDeclareCorpEvt; it forwards
        ''' the single-ID request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_DeleteUnDeclareCorpEvt(ByVal request As PelnoVik.RS_Transaction.DeleteUnDeclareCorpEvtRequest) As PelnoVik.RS_Transaction.DeleteUnDeclareCorpEvtResponse Implements PelnoVik.RS_Transaction.ITransactionService.DeleteUnDeclareCorpEvt
            Return MyBase.Channel.DeleteUnDeclareCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Sends one event ID and discards the response. Because it is a Sub, the caller cannot
        ''' tell from a return value whether anything matched the ID; only an exception signals
        ''' trouble.
        ''' </summary>
        Public Sub DeleteUnDeclareCorpEvt(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_Transaction.DeleteUnDeclareCorpEvtRequest = New PelnoVik.RS_Transaction.DeleteUnDeclareCorpEvtRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).DeleteUnDeclareCorpEvt(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.DeleteDeclareCorpEvt; forwards the
        ''' request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_DeleteDeclareCorpEvt(ByVal request As PelnoVik.RS_Transaction.DeleteDeclareCorpEvtRequest) As PelnoVik.RS_Transaction.DeleteDeclareCorpEvtResponse Implements PelnoVik.RS_Transaction.ITransactionService.DeleteDeclareCorpEvt
            Return MyBase.Channel.DeleteDeclareCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Same shape as DeleteUnDeclareCorpEvt, one ID string in and nothing back, but it builds a
        ''' different request type and so reaches a different operation. Mixing the two up compiles
        ''' without complaint, because both take only a string.
        ''' </summary>
        Public Sub DeleteDeclareCorpEvt(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_Transaction.DeleteDeclareCorpEvtRequest = New PelnoVik.RS_Transaction.DeleteDeclareCorpEvtRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).DeleteDeclareCorpEvt(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetBoEqtEvtDeclareTrnByExeDate;
        ''' forwards the request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetBoEqtEvtDeclareTrnByExeDate(ByVal request As PelnoVik.RS_Transaction.GetBoEqtEvtDeclareTrnByExeDateRequest) As PelnoVik.RS_Transaction.GetBoEqtEvtDeclareTrnByExeDateResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetBoEqtEvtDeclareTrnByExeDate
            Return MyBase.Channel.GetBoEqtEvtDeclareTrnByExeDate(request)
        End Function
        
        ''' <summary>
        ''' Sends one business date and returns a BoEqtEvtDeclareTrnDataTable, the same table type
        ''' that GetEvtDeclareTrnByID returns, so code that handles one result can handle the other.
        ''' </summary>
        Public Function GetBoEqtEvtDeclareTrnByExeDate(ByVal v_dtCurBizDate As Date) As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetBoEqtEvtDeclareTrnByExeDateRequest = New PelnoVik.RS_Transaction.GetBoEqtEvtDeclareTrnByExeDateRequest()
            inValue.v_dtCurBizDate = v_dtCurBizDate
            Dim retVal As PelnoVik.RS_Transaction.GetBoEqtEvtDeclareTrnByExeDateResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetBoEqtEvtDeclareTrnByExeDate(inValue)
            Return retVal.GetBoEqtEvtDeclareTrnByExeDateResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetTranByCycleEvtDecID; forwards the two-field request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTranByCycleEvtDecID(ByVal request As PelnoVik.RS_Transaction.GetTranByCycleEvtDecIDRequest) As PelnoVik.RS_Transaction.GetTranByCycleEvtDecIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTranByCycleEvtDecID
            Return MyBase.Channel.GetTranByCycleEvtDecID(request)
        End Function
        
        ''' <summary>
        ''' Sends an ID and an integer close cycle and returns the plain
        ''' LorvoVexPositionTrnDataTable. Unlike GetTranByUTAccPayDate, this is not the v_ prefixed
        ''' table type, so the two results are not interchangeable.
        ''' </summary>
        Public Function GetTranByCycleEvtDecID(ByVal v_sEvtDecID As String, ByVal v_iCloseCycle As Integer) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTranByCycleEvtDecIDRequest = New PelnoVik.RS_Transaction.GetTranByCycleEvtDecIDRequest()
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_iCloseCycle = v_iCloseCycle
            Dim retVal As PelnoVik.RS_Transaction.GetTranByCycleEvtDecIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTranByCycleEvtDecID(inValue)
            Return retVal.GetTranByCycleEvtDecIDResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GenerateCorpEvt; forwards the request, including the
        ''' caller's current sMesg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateCorpEvt(ByVal request As PelnoVik.RS_Transaction.GenerateCorpEvtRequest) As PelnoVik.RS_Transaction.GenerateCorpEvtResponse Implements PelnoVik.RS_Transaction.ITransactionService.GenerateCorpEvt
            Return MyBase.Channel.GenerateCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' A Sub whose only output is the ByRef sMesg, which sits fifth in the list, before
        ''' v_sSettleCurr. v_sEvtDecList is a single string, so any list formatting is up to the
        ''' caller and the service. When v_bExeDate is passed, v_dtExeDate is still sent whatever
        ''' the flag's value.
        ''' </summary>
        Public Sub GenerateCorpEvt(ByVal v_bExeDate As Boolean, ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByRef sMesg As String, ByVal v_sSettleCurr As String)
            Dim inValue As PelnoVik.RS_Transaction.GenerateCorpEvtRequest = New PelnoVik.RS_Transaction.GenerateCorpEvtRequest()
            inValue.v_bExeDate = v_bExeDate
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_sEvtDecList = v_sEvtDecList
            inValue.v_iCycle = v_iCycle
            ' The caller's existing message text is sent out too. Clearing sMesg before calling
            ' keeps an old message out of the request.
            inValue.sMesg = sMesg
            inValue.v_sSettleCurr = v_sSettleCurr
            Dim retVal As PelnoVik.RS_Transaction.GenerateCorpEvtResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GenerateCorpEvt(inValue)
            ' Overwrites the caller's variable with the response's text. For example, if sMesg
            ' held "old" and the response carries "done", the caller sees "done" afterwards. If
            ' the call throws, this line is skipped and "old" remains.
            sMesg = retVal.sMesg
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for UpdateSettleCurrByEvtID; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettleCurrByEvtID(ByVal request As PelnoVik.RS_Transaction.UpdateSettleCurrByEvtIDRequest) As PelnoVik.RS_Transaction.UpdateSettleCurrByEvtIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateSettleCurrByEvtID
            Return MyBase.Channel.UpdateSettleCurrByEvtID(request)
        End Function
        
        ''' <summary>
        ''' Sends an event ID and a settlement currency string and discards the response. The
        ''' currency text is not validated or normalised here, so letter case and length reach the
        ''' service exactly as supplied.
        ''' </summary>
        Public Sub UpdateSettleCurrByEvtID(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String)
            Dim inValue As PelnoVik.RS_Transaction.UpdateSettleCurrByEvtIDRequest = New PelnoVik.RS_Transaction.UpdateSettleCurrByEvtIDRequest()
            inValue.v_sEvtID = v_sEvtID
            inValue.v_sSettleCurr = v_sSettleCurr
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateSettleCurrByEvtID(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.UpdateStatusByEvtID; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_UpdateStatusByEvtID(ByVal request As PelnoVik.RS_Transaction.UpdateStatusByEvtIDRequest) As PelnoVik.RS_Transaction.UpdateStatusByEvtIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateStatusByEvtID
            Return MyBase.Channel.UpdateStatusByEvtID(request)
        End Function
        
        ''' <summary>
        ''' Only the event ID is sent; the client supplies no status value, so which status the
        ''' record ends up with is chosen by the service alone.
        ''' </summary>
        Public Sub UpdateStatusByEvtID(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_Transaction.UpdateStatusByEvtIDRequest = New PelnoVik.RS_Transaction.UpdateStatusByEvtIDRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateStatusByEvtID(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for DupEqtSecurityCalsavo; forwards the four-field request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DupEqtSecurityCalsavo(ByVal request As PelnoVik.RS_Transaction.DupEqtSecurityCalsavoRequest) As PelnoVik.RS_Transaction.DupEqtSecurityCalsavoResponse Implements PelnoVik.RS_Transaction.ITransactionService.DupEqtSecurityCalsavo
            Return MyBase.Channel.DupEqtSecurityCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a source stock code plus the target code, name and description, and discards the
        ''' response. Nothing here checks that source and target differ or that the target code is
        ''' unused.
        ''' </summary>
        Public Sub DupEqtSecurityCalsavo(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String, ByVal v_sTargetStockName As String, ByVal v_sTargetStockDesc As String)
            Dim inValue As PelnoVik.RS_Transaction.DupEqtSecurityCalsavoRequest = New PelnoVik.RS_Transaction.DupEqtSecurityCalsavoRequest()
            inValue.v_sSourceStockCode = v_sSourceStockCode
            inValue.v_sTargetStockCode = v_sTargetStockCode
            inValue.v_sTargetStockName = v_sTargetStockName
            inValue.v_sTargetStockDesc = v_sTargetStockDesc
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).DupEqtSecurityCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.EqtTransfer; forwards the request
        ''' carrying the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_EqtTransfer(ByVal request As PelnoVik.RS_Transaction.EqtTransferRequest) As PelnoVik.RS_Transaction.EqtTransferResponse Implements PelnoVik.RS_Transaction.ITransactionService.EqtTransfer
            Return MyBase.Channel.EqtTransfer(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole DataTable and returns nothing. The table is untyped, so the column layout
        ''' the service expects is not enforced at compile time, and a missing column surfaces only
        ''' when the service processes it.
        ''' </summary>
        Public Sub EqtTransfer(ByVal v_dtTransfer As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_Transaction.EqtTransferRequest = New PelnoVik.RS_Transaction.EqtTransferRequest()
            inValue.v_dtTransfer = v_dtTransfer
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).EqtTransfer(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for GetCDSAcc; forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCDSAcc(ByVal request As PelnoVik.RS_Transaction.GetCDSAccRequest) As PelnoVik.RS_Transaction.GetCDSAccResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetCDSAcc
            Return MyBase.Channel.GetCDSAcc(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund code and a counterparty code and returns the single string GetCDSAccResult,
        ''' passed back exactly as the service produced it.
        ''' </summary>
        Public Function GetCDSAcc(ByVal v_sFundCode As String, ByVal v_sCPCode As String) As String
            Dim inValue As PelnoVik.RS_Transaction.GetCDSAccRequest = New PelnoVik.RS_Transaction.GetCDSAccRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_Transaction.GetCDSAccResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetCDSAcc(inValue)
            Return retVal.GetCDSAccResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for the five-filter transaction lookup; forwards the request as
        ''' built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal request As PelnoVik.RS_Transaction.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest) As PelnoVik.RS_Transaction.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode
            Return MyBase.Channel.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(request)
        End Function
        
        ''' <summary>
        ''' Combines fund, stock, counterparty, trade date and transaction code into one request and
        ''' returns the matching LorvoVexPositionTrnDataTable. All five filters are always sent,
        ''' because the signature has no optional parameters.
        ''' </summary>
        Public Function GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest = New PelnoVik.RS_Transaction.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_Transaction.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode(inValue)
            Return retVal.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetTransactionDataByPurchaseDate_ContraTrade; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal request As PelnoVik.RS_Transaction.GetTransactionDataByPurchaseDate_ContraTradeRequest) As PelnoVik.RS_Transaction.GetTransactionDataByPurchaseDate_ContraTradeResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTransactionDataByPurchaseDate_ContraTrade
            Return MyBase.Channel.GetTransactionDataByPurchaseDate_ContraTrade(request)
        End Function
        
        ''' <summary>
        ''' Like the five-filter lookup above, but it sends a purchase date in place of the
        ''' transaction code. Both dates are sent, and the result is the same
        ''' LorvoVexPositionTrnDataTable type.
        ''' </summary>
        Public Function GetTransactionDataByPurchaseDate_ContraTrade(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_dtPurchaseDate As Date, ByVal v_dtTradeDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTransactionDataByPurchaseDate_ContraTradeRequest = New PelnoVik.RS_Transaction.GetTransactionDataByPurchaseDate_ContraTradeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_Transaction.GetTransactionDataByPurchaseDate_ContraTradeResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTransactionDataByPurchaseDate_ContraTrade(inValue)
            Return retVal.GetTransactionDataByPurchaseDate_ContraTradeResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetLorvoVexPositionTrnByTradeDateCP_EQTSBL; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(ByVal request As PelnoVik.RS_Transaction.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest) As PelnoVik.RS_Transaction.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetLorvoVexPositionTrnByTradeDateCP_EQTSBL
            Return MyBase.Channel.GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(request)
        End Function
        
        ''' <summary>
        ''' Sends only a trade date and a counterparty code and returns LorvoVexPositionTrnDataTable
        ''' rows. The operation name fixes any further filtering; the caller cannot pass it.
        ''' </summary>
        Public Function GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest = New PelnoVik.RS_Transaction.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_Transaction.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetLorvoVexPositionTrnByTradeDateCP_EQTSBL(inValue)
            Return retVal.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetEQTHandlingFee; forwards the six-field request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEQTHandlingFee(ByVal request As PelnoVik.RS_Transaction.GetEQTHandlingFeeRequest) As PelnoVik.RS_Transaction.GetEQTHandlingFeeResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetEQTHandlingFee
            Return MyBase.Channel.GetEQTHandlingFee(request)
        End Function
        
        ''' <summary>
        ''' Sends an effective date plus exchange, transaction code, country, fund and branch, and
        ''' returns aaEQTHandlingFeeCalsavoDataTable. UpdateHandlingFeeList accepts the same table
        ''' type, so rows read here can be edited and saved back.
        ''' </summary>
        Public Function GetEQTHandlingFee(ByVal v_dtEffectiveDt As Date, ByVal v_sExchangeCode As String, ByVal v_sTranCode As String, ByVal v_sCountry As String, ByVal v_sFundCode As String, ByVal v_sBranch As String) As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetEQTHandlingFeeRequest = New PelnoVik.RS_Transaction.GetEQTHandlingFeeRequest()
            inValue.v_dtEffectiveDt = v_dtEffectiveDt
            inValue.v_sExchangeCode = v_sExchangeCode
            inValue.v_sTranCode = v_sTranCode
            inValue.v_sCountry = v_sCountry
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sBranch = v_sBranch
            Dim retVal As PelnoVik.RS_Transaction.GetEQTHandlingFeeResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetEQTHandlingFee(inValue)
            Return retVal.GetEQTHandlingFeeResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.UpdateHandlingFeeList; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_UpdateHandlingFeeList(ByVal request As PelnoVik.RS_Transaction.UpdateHandlingFeeListRequest) As PelnoVik.RS_Transaction.UpdateHandlingFeeListResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateHandlingFeeList
            Return MyBase.Channel.UpdateHandlingFeeList(request)
        End Function
        
        ''' <summary>
        ''' Sends the handling-fee table and discards the response. Which rows count as changed is
        ''' left to the service, since this method passes the whole table it was given.
        ''' </summary>
        Public Sub UpdateHandlingFeeList(ByVal v_DT As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_Transaction.UpdateHandlingFeeListRequest = New PelnoVik.RS_Transaction.UpdateHandlingFeeListRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateHandlingFeeList(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for GetselectedHandlingFee; forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetselectedHandlingFee(ByVal request As PelnoVik.RS_Transaction.GetselectedHandlingFeeRequest) As PelnoVik.RS_Transaction.GetselectedHandlingFeeResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetselectedHandlingFee
            Return MyBase.Channel.GetselectedHandlingFee(request)
        End Function
        
        ''' <summary>
        ''' Has exactly the same six parameters and return type as GetEQTHandlingFee; only the
        ''' operation it calls differs. A maintainer switching between the two must keep that in
        ''' mind, because the compiler cannot tell them apart by signature.
        ''' </summary>
        Public Function GetselectedHandlingFee(ByVal v_dtEffectiveDt As Date, ByVal v_sExchangeCode As String, ByVal v_sTranCode As String, ByVal v_sCountry As String, ByVal v_sFundCode As String, ByVal v_sBranch As String) As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetselectedHandlingFeeRequest = New PelnoVik.RS_Transaction.GetselectedHandlingFeeRequest()
            inValue.v_dtEffectiveDt = v_dtEffectiveDt
            inValue.v_sExchangeCode = v_sExchangeCode
            inValue.v_sTranCode = v_sTranCode
            inValue.v_sCountry = v_sCountry
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sBranch = v_sBranch
            Dim retVal As PelnoVik.RS_Transaction.GetselectedHandlingFeeResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetselectedHandlingFee(inValue)
            Return retVal.GetselectedHandlingFeeResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for SaveToTmpCorpEvtTable; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveToTmpCorpEvtTable(ByVal request As PelnoVik.RS_Transaction.SaveToTmpCorpEvtTableRequest) As PelnoVik.RS_Transaction.SaveToTmpCorpEvtTableResponse Implements PelnoVik.RS_Transaction.ITransactionService.SaveToTmpCorpEvtTable
            Return MyBase.Channel.SaveToTmpCorpEvtTable(request)
        End Function
        
        ''' <summary>
        ''' Sends a DataTable with a declare ID, stock code, transaction code, three dates and a
        ''' Double v_dRegistrationMoney, and discards the response. Some parameter names lack the v_
        ''' prefix; each still lands in the request field of the identical name.
        ''' </summary>
        Public Sub SaveToTmpCorpEvtTable(ByVal v_DT As System.Data.DataTable, ByVal sDeclareID As String, ByVal sStockCode As String, ByVal sTrnCode As String, ByVal v_dtTrade As Date, ByVal v_dtAcc As Date, ByVal v_dtPay As Date, ByVal v_dRegistrationMoney As Double)
            Dim inValue As PelnoVik.RS_Transaction.SaveToTmpCorpEvtTableRequest = New PelnoVik.RS_Transaction.SaveToTmpCorpEvtTableRequest()
            inValue.v_DT = v_DT
            inValue.sDeclareID = sDeclareID
            inValue.sStockCode = sStockCode
            inValue.sTrnCode = sTrnCode
            inValue.v_dtTrade = v_dtTrade
            inValue.v_dtAcc = v_dtAcc
            inValue.v_dtPay = v_dtPay
            inValue.v_dRegistrationMoney = v_dRegistrationMoney
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).SaveToTmpCorpEvtTable(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for ExecuteCshModule; forwards the request, which includes the
        ''' caller's current r_sTrnIDNew.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ExecuteCshModule(ByVal request As PelnoVik.RS_Transaction.ExecuteCshModuleRequest) As PelnoVik.RS_Transaction.ExecuteCshModuleResponse Implements PelnoVik.RS_Transaction.ITransactionService.ExecuteCshModule
            Return MyBase.Channel.ExecuteCshModule(request)
        End Function
        
        ''' <summary>
        ''' Sends 32 values and returns nothing except through the last parameter, the ByRef
        ''' r_sTrnIDNew. Despite its s prefix, v_sBatchProcess is a Boolean. Five dates (trade,
        ''' value, pay, maturity, accounting) are sent separately, and nothing here checks their
        ''' order.
        ''' </summary>
        Public Sub ExecuteCshModule(ByVal v_sBatchProcess As Boolean, ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double, ByVal v_dTranYTM As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_sCustodianCode As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_sSettleGroup As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_bManAccDate As Boolean, ByVal v_dIntReceive As Double, ByVal v_iRollOverFlag As Integer, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_iFoCshAccruedValuation As Integer, ByRef r_sTrnIDNew As String)
            Dim inValue As PelnoVik.RS_Transaction.ExecuteCshModuleRequest = New PelnoVik.RS_Transaction.ExecuteCshModuleRequest()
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
            ' Whatever the caller holds in r_sTrnIDNew goes out with the request, so it acts as
            ' both input and output of the operation.
            inValue.r_sTrnIDNew = r_sTrnIDNew
            Dim retVal As PelnoVik.RS_Transaction.ExecuteCshModuleResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).ExecuteCshModule(inValue)
            ' Replaces the caller's variable with the ID returned by the service. For example, a
            ' caller that passed "A1" and received "B7" ends with "B7". If the channel throws,
            ' this line is skipped and "A1" is kept.
            r_sTrnIDNew = retVal.r_sTrnIDNew
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for PropDeal; forwards the request, including the caller's
        ''' v_sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PropDeal(ByVal request As PelnoVik.RS_Transaction.PropDealRequest) As PelnoVik.RS_Transaction.PropDealResponse Implements PelnoVik.RS_Transaction.ITransactionService.PropDeal
            Return MyBase.Channel.PropDeal(request)
        End Function
        
        ''' <summary>
        ''' Takes 26 values. The ByRef v_sErrMsg is the 16th, in the middle of the list between
        ''' v_TenantCode and v_TradeDate, so positional calls must keep that slot in place. Returns
        ''' the Boolean PropDealResult.
        ''' </summary>
        Public Function PropDeal(ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qParcelCode As String, ByVal v_qTrnCode As String, ByVal v_AccDate As Date, ByVal v_RentedFlag As Boolean, ByVal v_RentPerSF As Double, ByVal v_GrossRent As Double, ByVal v_StartDate As Date, ByVal v_RentPeriod As Double, ByVal v_RentFreePeriod As Double, ByVal v_RentDeposit As Double, ByVal v_RentDepositType As String, ByVal v_OtherDeposit As Double, ByVal v_TenantCode As String, ByRef v_sErrMsg As String, ByVal v_TradeDate As Date, ByVal v_CPCode As String, ByVal v_ExchangeRate As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_SettlementDate As Date, ByVal v_TranPrice As Double, ByVal v_Remarks As String, ByVal v_VAT As Double) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.PropDealRequest = New PelnoVik.RS_Transaction.PropDealRequest()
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
            Dim retVal As PelnoVik.RS_Transaction.PropDealResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).PropDeal(inValue)
            ' The message is copied back first and the Boolean returned second, the same order as
            ' in EqtDeal and SBLDeal.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.PropDealResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetTransaction; forwards the
        ''' one-string request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetTransaction(ByVal request As PelnoVik.RS_Transaction.GetTransactionRequest) As PelnoVik.RS_Transaction.GetTransactionResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTransaction
            Return MyBase.Channel.GetTransaction(request)
        End Function
        
        ''' <summary>
        ''' Puts the caller's string into the request's v_sSQL field unchanged and returns a
        ''' LorvoVexPositionTrnDataTable. The text is not inspected or altered on this side.
        ''' </summary>
        Public Function GetTransaction(ByVal v_sSQL As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTransactionRequest = New PelnoVik.RS_Transaction.GetTransactionRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As PelnoVik.RS_Transaction.GetTransactionResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTransaction(inValue)
            Return retVal.GetTransactionResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetTransactionView; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTransactionView(ByVal request As PelnoVik.RS_Transaction.GetTransactionViewRequest) As PelnoVik.RS_Transaction.GetTransactionViewResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTransactionView
            Return MyBase.Channel.GetTransactionView(request)
        End Function
        
        ''' <summary>
        ''' Sends 11 filters, all prefixed ov_, including a trade date range (ov_dtTradeStart,
        ''' ov_dtTradeEnd), two integer flags and the free-text ov_sSQL. The result is
        ''' v_LorvoVexPositionTrnDataTable. Every filter is always sent, so the caller has to supply
        ''' values even for filters it means to leave unused.
        ''' </summary>
        Public Function GetTransactionView(ByVal ov_sFundCode As String, ByVal ov_sProdType As String, ByVal ov_sAssetClass As String, ByVal ov_sTrnCode As String, ByVal ov_sMasterID As String, ByVal ov_iReversalFlag As Integer, ByVal ov_sEventTrxID As String, ByVal ov_dtTradeStart As Date, ByVal ov_dtTradeEnd As Date, ByVal ov_iSettFlag As Integer, ByVal ov_sSQL As String) As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTransactionViewRequest = New PelnoVik.RS_Transaction.GetTransactionViewRequest()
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
            Dim retVal As PelnoVik.RS_Transaction.GetTransactionViewResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTransactionView(inValue)
            Return retVal.GetTransactionViewResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for BatchTranProcess; forwards the request, including the
        ''' caller's v_iDone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BatchTranProcess(ByVal request As PelnoVik.RS_Transaction.BatchTranProcessRequest) As PelnoVik.RS_Transaction.BatchTranProcessResponse Implements PelnoVik.RS_Transaction.ITransactionService.BatchTranProcess
            Return MyBase.Channel.BatchTranProcess(request)
        End Function
        
        ''' <summary>
        ''' Sends a DataTable and the ByRef Integer v_iDone, and returns nothing else. The caller's
        ''' starting value of v_iDone is transmitted too, so its meaning on input depends on the
        ''' service.
        ''' </summary>
        Public Sub BatchTranProcess(ByVal v_DT As System.Data.DataTable, ByRef v_iDone As Integer)
            Dim inValue As PelnoVik.RS_Transaction.BatchTranProcessRequest = New PelnoVik.RS_Transaction.BatchTranProcessRequest()
            inValue.v_DT = v_DT
            inValue.v_iDone = v_iDone
            Dim retVal As PelnoVik.RS_Transaction.BatchTranProcessResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).BatchTranProcess(inValue)
            ' v_iDone takes the response's value. For example, a caller that passed 0 and received
            ' 12 ends with v_iDone = 12; if the call throws, this line is skipped and 0 remains.
            v_iDone = retVal.v_iDone
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetTranByEventID; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetTranByEventID(ByVal request As PelnoVik.RS_Transaction.GetTranByEventIDRequest) As PelnoVik.RS_Transaction.GetTranByEventIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTranByEventID
            Return MyBase.Channel.GetTranByEventID(request)
        End Function
        
        ''' <summary>
        ''' The single argument is named TranID and goes into the request field TranID. The
        ''' operation is GetTranByEventID, so the value is passed to it as is, without translation.
        ''' Returns LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Function GetTranByEventID(ByVal TranID As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTranByEventIDRequest = New PelnoVik.RS_Transaction.GetTranByEventIDRequest()
            inValue.TranID = TranID
            Dim retVal As PelnoVik.RS_Transaction.GetTranByEventIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTranByEventID(inValue)
            Return retVal.GetTranByEventIDResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetTranByVoucherID; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetTranByVoucherID(ByVal request As PelnoVik.RS_Transaction.GetTranByVoucherIDRequest) As PelnoVik.RS_Transaction.GetTranByVoucherIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTranByVoucherID
            Return MyBase.Channel.GetTranByVoucherID(request)
        End Function
        
        ''' <summary>
        ''' Sends a voucher ID string and returns LorvoVexPositionTrnDataTable, the same type as the
        ''' event lookup, so both results can feed the same display or update code.
        ''' </summary>
        Public Function GetTranByVoucherID(ByVal VoucherID As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTranByVoucherIDRequest = New PelnoVik.RS_Transaction.GetTranByVoucherIDRequest()
            inValue.VoucherID = VoucherID
            Dim retVal As PelnoVik.RS_Transaction.GetTranByVoucherIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTranByVoucherID(inValue)
            Return retVal.GetTranByVoucherIDResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.UpdateLorvoVexPositionTrn; forwards
        ''' the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_UpdateLorvoVexPositionTrn(ByVal request As PelnoVik.RS_Transaction.UpdateLorvoVexPositionTrnRequest) As PelnoVik.RS_Transaction.UpdateLorvoVexPositionTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateLorvoVexPositionTrn
            Return MyBase.Channel.UpdateLorvoVexPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Accepts the LorvoVexPositionTrnDataTable type returned by many of the lookups above,
        ''' completing a fetch–edit–save cycle. The response is discarded, so the caller gets no
        ''' count of rows written.
        ''' </summary>
        Public Sub UpdateLorvoVexPositionTrn(ByVal v_DT As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_Transaction.UpdateLorvoVexPositionTrnRequest = New PelnoVik.RS_Transaction.UpdateLorvoVexPositionTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateLorvoVexPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.UpdateServiceView; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_UpdateServiceView(ByVal request As PelnoVik.RS_Transaction.UpdateServiceViewRequest) As PelnoVik.RS_Transaction.UpdateServiceViewResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateServiceView
            Return MyBase.Channel.UpdateServiceView(request)
        End Function
        
        ''' <summary>
        ''' Sends an aaServiceViewDataTable and discards the response. No operation in this class
        ''' returns that table type, so callers build or obtain it some other way.
        ''' </summary>
        Public Sub UpdateServiceView(ByVal v_DT As RS_JALVIVIK.DsProGenBo.aaServiceViewDataTable)
            Dim inValue As PelnoVik.RS_Transaction.UpdateServiceViewRequest = New PelnoVik.RS_Transaction.UpdateServiceViewRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateServiceView(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for GetLstTrnByProductTypeNPrincipal; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLstTrnByProductTypeNPrincipal(ByVal request As PelnoVik.RS_Transaction.GetLstTrnByProductTypeNPrincipalRequest) As PelnoVik.RS_Transaction.GetLstTrnByProductTypeNPrincipalResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetLstTrnByProductTypeNPrincipal
            Return MyBase.Channel.GetLstTrnByProductTypeNPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Sends a product type and a principal code and returns LorvoVexPositionTrnDataTable.
        ''' </summary>
        Public Function GetLstTrnByProductTypeNPrincipal(ByVal v_sProductType As String, ByVal v_sPrincipal As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetLstTrnByProductTypeNPrincipalRequest = New PelnoVik.RS_Transaction.GetLstTrnByProductTypeNPrincipalRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_Transaction.GetLstTrnByProductTypeNPrincipalResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetLstTrnByProductTypeNPrincipal(inValue)
            Return retVal.GetLstTrnByProductTypeNPrincipalResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetClientViewListing; forwards the six-field request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetClientViewListing(ByVal request As PelnoVik.RS_Transaction.GetClientViewListingRequest) As PelnoVik.RS_Transaction.GetClientViewListingResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetClientViewListing
            Return MyBase.Channel.GetClientViewListing(request)
        End Function
        
        ''' <summary>
        ''' Sends a business date, fund, stock, principal, product type and an integer v_iLevel, and
        ''' returns the typed sp_ClientViewListingDataTable. v_iLevel is passed unchecked, so the
        ''' service alone decides which values are valid.
        ''' </summary>
        Public Function GetClientViewListing(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sPrincipal As String, ByVal v_sProductType As String, ByVal v_iLevel As Integer) As RS_JALVIVIK.DsProGenBo.sp_ClientViewListingDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetClientViewListingRequest = New PelnoVik.RS_Transaction.GetClientViewListingRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sProductType = v_sProductType
            inValue.v_iLevel = v_iLevel
            Dim retVal As PelnoVik.RS_Transaction.GetClientViewListingResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetClientViewListing(inValue)
            Return retVal.GetClientViewListingResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetAccountViewListing; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccountViewListing(ByVal request As PelnoVik.RS_Transaction.GetAccountViewListingRequest) As PelnoVik.RS_Transaction.GetAccountViewListingResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetAccountViewListing
            Return MyBase.Channel.GetAccountViewListing(request)
        End Function
        
        ''' <summary>
        ''' Sends a start date, an end date, a product type and a level, and returns
        ''' sp_AccountViewListingDataTable. The dates are not compared here, so an end before the
        ''' start reaches the service unchanged.
        ''' </summary>
        Public Function GetAccountViewListing(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sProductType As String, ByVal v_iLevel As Integer) As RS_JALVIVIK.DsProGenBo.sp_AccountViewListingDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetAccountViewListingRequest = New PelnoVik.RS_Transaction.GetAccountViewListingRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sProductType = v_sProductType
            inValue.v_iLevel = v_iLevel
            Dim retVal As PelnoVik.RS_Transaction.GetAccountViewListingResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetAccountViewListing(inValue)
            Return retVal.GetAccountViewListingResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetClientViewTrans; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetClientViewTrans(ByVal request As PelnoVik.RS_Transaction.GetClientViewTransRequest) As PelnoVik.RS_Transaction.GetClientViewTransResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetClientViewTrans
            Return MyBase.Channel.GetClientViewTrans(request)
        End Function
        
        ''' <summary>
        ''' Sends fund, agent, stock and product type codes and returns sp_ClientViewTransDataTable.
        ''' It takes no date, unlike the two listing methods above.
        ''' </summary>
        Public Function GetClientViewTrans(ByVal v_sFundCode As String, ByVal v_sAgentCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String) As RS_JALVIVIK.DsProGenBo.sp_ClientViewTransDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetClientViewTransRequest = New PelnoVik.RS_Transaction.GetClientViewTransRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_Transaction.GetClientViewTransResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetClientViewTrans(inValue)
            Return retVal.GetClientViewTransResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.SaveFoTradingLossTrn; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_SaveFoTradingLossTrn(ByVal request As PelnoVik.RS_Transaction.SaveFoTradingLossTrnRequest) As PelnoVik.RS_Transaction.SaveFoTradingLossTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.SaveFoTradingLossTrn
            Return MyBase.Channel.SaveFoTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a FoDORDAVIOTradingLostTrnDataTable from DsProRskMo and returns the service's
        ''' Boolean.
        ''' </summary>
        Public Function SaveFoTradingLossTrn(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.SaveFoTradingLossTrnRequest = New PelnoVik.RS_Transaction.SaveFoTradingLossTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_Transaction.SaveFoTradingLossTrnResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).SaveFoTradingLossTrn(inValue)
            Return retVal.SaveFoTradingLossTrnResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.UpdateFoTradingLossTrn; forwards
        ''' the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_UpdateFoTradingLossTrn(ByVal request As PelnoVik.RS_Transaction.UpdateFoTradingLossTrnRequest) As PelnoVik.RS_Transaction.UpdateFoTradingLossTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateFoTradingLossTrn
            Return MyBase.Channel.UpdateFoTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' Identical signature to SaveFoTradingLossTrn: same table type in, Boolean out. The only
        ''' difference is the operation reached, so the caller picks save or update by which method
        ''' it calls, not by anything in the table.
        ''' </summary>
        Public Function UpdateFoTradingLossTrn(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.UpdateFoTradingLossTrnRequest = New PelnoVik.RS_Transaction.UpdateFoTradingLossTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_Transaction.UpdateFoTradingLossTrnResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateFoTradingLossTrn(inValue)
            Return retVal.UpdateFoTradingLossTrnResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetTradingLossTrn; forwards the empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTradingLossTrn(ByVal request As PelnoVik.RS_Transaction.GetTradingLossTrnRequest) As PelnoVik.RS_Transaction.GetTradingLossTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTradingLossTrn
            Return MyBase.Channel.GetTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the same DsProRskMo table type that the save and update
        ''' methods accept.
        ''' </summary>
        Public Function GetTradingLossTrn() As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTradingLossTrnRequest = New PelnoVik.RS_Transaction.GetTradingLossTrnRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetTradingLossTrnResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTradingLossTrn(inValue)
            Return retVal.GetTradingLossTrnResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetBndTradingLossTrn; forwards the empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBndTradingLossTrn(ByVal request As PelnoVik.RS_Transaction.GetBndTradingLossTrnRequest) As PelnoVik.RS_Transaction.GetBndTradingLossTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetBndTradingLossTrn
            Return MyBase.Channel.GetBndTradingLossTrn(request)
        End Function
        
        ''' <summary>
        ''' Also parameterless, but it returns DsProEqtFo.v_FoTrdLossBndDataTable, a different type
        ''' from GetTradingLossTrn. Its rows therefore cannot be passed to SaveFoTradingLossTrn or
        ''' UpdateFoTradingLossTrn without conversion.
        ''' </summary>
        Public Function GetBndTradingLossTrn() As DsProEqtFo.v_FoTrdLossBndDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetBndTradingLossTrnRequest = New PelnoVik.RS_Transaction.GetBndTradingLossTrnRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetBndTradingLossTrnResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetBndTradingLossTrn(inValue)
            Return retVal.GetBndTradingLossTrnResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetTradingLostByID; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetTradingLostByID(ByVal request As PelnoVik.RS_Transaction.GetTradingLostByIDRequest) As PelnoVik.RS_Transaction.GetTradingLostByIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTradingLostByID
            Return MyBase.Channel.GetTradingLostByID(request)
        End Function
        
        ''' <summary>
        ''' Sends one ID string in the qTradeLostID field and returns the DsProRskMo trading-loss
        ''' table; any number of rows, including none, comes back exactly as the service sent them.
        ''' </summary>
        Public Function GetTradingLostByID(ByVal qTradeLostID As String) As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetTradingLostByIDRequest = New PelnoVik.RS_Transaction.GetTradingLostByIDRequest()
            inValue.qTradeLostID = qTradeLostID
            Dim retVal As PelnoVik.RS_Transaction.GetTradingLostByIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTradingLostByID(inValue)
            Return retVal.GetTradingLostByIDResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetLorvoVexPositionTrn_SBL_Outstanding; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvoVexPositionTrn_SBL_Outstanding(ByVal request As PelnoVik.RS_Transaction.GetLorvoVexPositionTrn_SBL_OutstandingRequest) As PelnoVik.RS_Transaction.GetLorvoVexPositionTrn_SBL_OutstandingResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetLorvoVexPositionTrn_SBL_Outstanding
            Return MyBase.Channel.GetLorvoVexPositionTrn_SBL_Outstanding(request)
        End Function
        
        ''' <summary>
        ''' Takes its arguments in the order date, stock, fund, which differs from the
        ''' fund-before-stock order used elsewhere in this class. Because two of them are strings,
        ''' swapping fund and stock compiles but sends the wrong filters.
        ''' </summary>
        Public Function GetLorvoVexPositionTrn_SBL_Outstanding(ByVal v_dtBizDate As Date, ByVal v_sStockCode As String, ByVal v_sFundCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetLorvoVexPositionTrn_SBL_OutstandingRequest = New PelnoVik.RS_Transaction.GetLorvoVexPositionTrn_SBL_OutstandingRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_Transaction.GetLorvoVexPositionTrn_SBL_OutstandingResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetLorvoVexPositionTrn_SBL_Outstanding(inValue)
            Return retVal.GetLorvoVexPositionTrn_SBL_OutstandingResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for SBLDeal; forwards the request, including the caller's
        ''' v_sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SBLDeal(ByVal request As PelnoVik.RS_Transaction.SBLDealRequest) As PelnoVik.RS_Transaction.SBLDealResponse Implements PelnoVik.RS_Transaction.ITransactionService.SBLDeal
            Return MyBase.Channel.SBLDeal(request)
        End Function
        
        ''' <summary>
        ''' Sends 11 values. The ByRef v_sErrMsg is tenth, followed by v_dtSettleDate, so it is not
        ''' the last parameter. Returns the Boolean SBLDealResult.
        ''' </summary>
        Public Function SBLDeal(ByVal v_sqEventTrxID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sqTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dUnitFaceValue As Double, ByVal v_sCLACode As String, ByVal v_dFeeRate As Double, ByRef v_sErrMsg As String, ByVal v_dtSettleDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.SBLDealRequest = New PelnoVik.RS_Transaction.SBLDealRequest()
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
            Dim retVal As PelnoVik.RS_Transaction.SBLDealResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).SBLDeal(inValue)
            ' As in EqtDeal, the message is copied back before the Boolean is returned, and it
            ' keeps its old value if the call throws.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.SBLDealResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for SBLAdHodMaturity; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SBLAdHodMaturity(ByVal request As PelnoVik.RS_Transaction.SBLAdHodMaturityRequest) As PelnoVik.RS_Transaction.SBLAdHodMaturityResponse Implements PelnoVik.RS_Transaction.ITransactionService.SBLAdHodMaturity
            Return MyBase.Channel.SBLAdHodMaturity(request)
        End Function
        
        ''' <summary>
        ''' Sends a transaction ID, an integer cycle and a settlement date and returns a Boolean.
        ''' Nothing comes back through parameters, so the Boolean is the caller's only result.
        ''' </summary>
        Public Function SBLAdHodMaturity(ByVal v_sTrnID As String, ByVal v_iCycle As Integer, ByVal v_dtSettleDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.SBLAdHodMaturityRequest = New PelnoVik.RS_Transaction.SBLAdHodMaturityRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_iCycle = v_iCycle
            inValue.v_dtSettleDate = v_dtSettleDate
            Dim retVal As PelnoVik.RS_Transaction.SBLAdHodMaturityResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).SBLAdHodMaturity(inValue)
            Return retVal.SBLAdHodMaturityResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetSBLBillingTran; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSBLBillingTran(ByVal request As PelnoVik.RS_Transaction.GetSBLBillingTranRequest) As PelnoVik.RS_Transaction.GetSBLBillingTranResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetSBLBillingTran
            Return MyBase.Channel.GetSBLBillingTran(request)
        End Function
        
        ''' <summary>
        ''' Sends a counterparty code and an accounting date and returns
        ''' dsProLenBo.SBLBillingAmountTrnDataTable.
        ''' </summary>
        Public Function GetSBLBillingTran(ByVal v_sCPCode As String, ByVal v_dtAccDate As Date) As dsProLenBo.SBLBillingAmountTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetSBLBillingTranRequest = New PelnoVik.RS_Transaction.GetSBLBillingTranRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_Transaction.GetSBLBillingTranResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetSBLBillingTran(inValue)
            Return retVal.GetSBLBillingTranResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetTotalSBLUnitByFundByStock; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTotalSBLUnitByFundByStock(ByVal request As PelnoVik.RS_Transaction.GetTotalSBLUnitByFundByStockRequest) As PelnoVik.RS_Transaction.GetTotalSBLUnitByFundByStockResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetTotalSBLUnitByFundByStock
            Return MyBase.Channel.GetTotalSBLUnitByFundByStock(request)
        End Function
        
        ''' <summary>
        ''' Returns a single Double total for a fund and stock pair. The summing happens in the
        ''' service; this method only relays the number.
        ''' </summary>
        Public Function GetTotalSBLUnitByFundByStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As PelnoVik.RS_Transaction.GetTotalSBLUnitByFundByStockRequest = New PelnoVik.RS_Transaction.GetTotalSBLUnitByFundByStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_Transaction.GetTotalSBLUnitByFundByStockResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetTotalSBLUnitByFundByStock(inValue)
            Return retVal.GetTotalSBLUnitByFundByStockResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetSBLGeneratedTran; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSBLGeneratedTran(ByVal request As PelnoVik.RS_Transaction.GetSBLGeneratedTranRequest) As PelnoVik.RS_Transaction.GetSBLGeneratedTranResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetSBLGeneratedTran
            Return MyBase.Channel.GetSBLGeneratedTran(request)
        End Function
        
        ''' <summary>
        ''' Sends a trade date, a stock code and a counterparty code and returns
        ''' dsProLenBo.v_LorvoVexPositionTrnXtraDataTable, a different type from the RS_JALVIVIK
        ''' transaction tables.
        ''' </summary>
        Public Function GetSBLGeneratedTran(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String, ByVal v_sCPCode As String) As dsProLenBo.v_LorvoVexPositionTrnXtraDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetSBLGeneratedTranRequest = New PelnoVik.RS_Transaction.GetSBLGeneratedTranRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_Transaction.GetSBLGeneratedTranResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetSBLGeneratedTran(inValue)
            Return retVal.GetSBLGeneratedTranResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetSBLBillingDrillDown; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSBLBillingDrillDown(ByVal request As PelnoVik.RS_Transaction.GetSBLBillingDrillDownRequest) As PelnoVik.RS_Transaction.GetSBLBillingDrillDownResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetSBLBillingDrillDown
            Return MyBase.Channel.GetSBLBillingDrillDown(request)
        End Function
        
        ''' <summary>
        ''' Sends a bill date, counterparty, stock and an integer v_iMode, and returns
        ''' pSBLBillingDrillDownDataTable. The mode value is forwarded unchecked.
        ''' </summary>
        Public Function GetSBLBillingDrillDown(ByVal v_dtBillDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer) As dsProLenBo.pSBLBillingDrillDownDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetSBLBillingDrillDownRequest = New PelnoVik.RS_Transaction.GetSBLBillingDrillDownRequest()
            inValue.v_dtBillDate = v_dtBillDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iMode = v_iMode
            Dim retVal As PelnoVik.RS_Transaction.GetSBLBillingDrillDownResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetSBLBillingDrillDown(inValue)
            Return retVal.GetSBLBillingDrillDownResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetUnsettleSBLTrn; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetUnsettleSBLTrn(ByVal request As PelnoVik.RS_Transaction.GetUnsettleSBLTrnRequest) As PelnoVik.RS_Transaction.GetUnsettleSBLTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetUnsettleSBLTrn
            Return MyBase.Channel.GetUnsettleSBLTrn(request)
        End Function
        
        ''' <summary>
        ''' The single date goes into the request field PayDate. The result is RS_JALVIVIK's
        ''' pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable.
        ''' </summary>
        Public Function GetUnsettleSBLTrn(ByVal PayDate As Date) As RS_JALVIVIK.DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetUnsettleSBLTrnRequest = New PelnoVik.RS_Transaction.GetUnsettleSBLTrnRequest()
            inValue.PayDate = PayDate
            Dim retVal As PelnoVik.RS_Transaction.GetUnsettleSBLTrnResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetUnsettleSBLTrn(inValue)
            Return retVal.GetUnsettleSBLTrnResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for AddSBLBillingTrn; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddSBLBillingTrn(ByVal request As PelnoVik.RS_Transaction.AddSBLBillingTrnRequest) As PelnoVik.RS_Transaction.AddSBLBillingTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.AddSBLBillingTrn
            Return MyBase.Channel.AddSBLBillingTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends seven values, among them a Double bill amount and a master ID, and discards the
        ''' response. The caller gets no new record ID back from this method.
        ''' </summary>
        Public Sub AddSBLBillingTrn(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dBillAmount As Double, ByVal v_sMstID As String, ByVal v_sRemarks As String)
            Dim inValue As PelnoVik.RS_Transaction.AddSBLBillingTrnRequest = New PelnoVik.RS_Transaction.AddSBLBillingTrnRequest()
            inValue.v_sStockcode = v_sStockcode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettDate = v_dtSettDate
            inValue.v_dBillAmount = v_dBillAmount
            inValue.v_sMstID = v_sMstID
            inValue.v_sRemarks = v_sRemarks
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).AddSBLBillingTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for UpdateSBLBillingStatus; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSBLBillingStatus(ByVal request As PelnoVik.RS_Transaction.UpdateSBLBillingStatusRequest) As PelnoVik.RS_Transaction.UpdateSBLBillingStatusResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateSBLBillingStatus
            Return MyBase.Channel.UpdateSBLBillingStatus(request)
        End Function
        
        ''' <summary>
        ''' Sends an integer v_iFlag with stock, counterparty, accounting date and master ID. The
        ''' flag is passed through unchanged, so which integers are accepted is up to the service.
        ''' </summary>
        Public Sub UpdateSBLBillingStatus(ByVal v_iFlag As Integer, ByVal v_sStock As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_sMstID As String)
            Dim inValue As PelnoVik.RS_Transaction.UpdateSBLBillingStatusRequest = New PelnoVik.RS_Transaction.UpdateSBLBillingStatusRequest()
            inValue.v_iFlag = v_iFlag
            inValue.v_sStock = v_sStock
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sMstID = v_sMstID
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateSBLBillingStatus(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetMstSBLByStock; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetMstSBLByStock(ByVal request As PelnoVik.RS_Transaction.GetMstSBLByStockRequest) As PelnoVik.RS_Transaction.GetMstSBLByStockResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetMstSBLByStock
            Return MyBase.Channel.GetMstSBLByStock(request)
        End Function
        
        ''' <summary>
        ''' Sends only a stock code and returns a LorvoVexPositionMstHstDataTable, a master-history
        ''' table rather than the transaction tables most lookups here return.
        ''' </summary>
        Public Function GetMstSBLByStock(ByVal v_sStockCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetMstSBLByStockRequest = New PelnoVik.RS_Transaction.GetMstSBLByStockRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_Transaction.GetMstSBLByStockResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetMstSBLByStock(inValue)
            Return retVal.GetMstSBLByStockResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for ExecuteSBLMaturity; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ExecuteSBLMaturity(ByVal request As PelnoVik.RS_Transaction.ExecuteSBLMaturityRequest) As PelnoVik.RS_Transaction.ExecuteSBLMaturityResponse Implements PelnoVik.RS_Transaction.ITransactionService.ExecuteSBLMaturity
            Return MyBase.Channel.ExecuteSBLMaturity(request)
        End Function
        
        ''' <summary>
        ''' Sends a recall date, a settlement date, a parcel ID, a Double quantity and an integer
        ''' v_iRecallReturn, and returns a Boolean. The quantity is not checked on this side, so
        ''' zero or a negative value reaches the service unchanged.
        ''' </summary>
        Public Function ExecuteSBLMaturity(ByVal v_dtRecallDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sParcelID As String, ByVal v_dRecallQty As Double, ByVal v_iRecallReturn As Integer) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.ExecuteSBLMaturityRequest = New PelnoVik.RS_Transaction.ExecuteSBLMaturityRequest()
            inValue.v_dtRecallDate = v_dtRecallDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dRecallQty = v_dRecallQty
            inValue.v_iRecallReturn = v_iRecallReturn
            Dim retVal As PelnoVik.RS_Transaction.ExecuteSBLMaturityResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).ExecuteSBLMaturity(inValue)
            Return retVal.ExecuteSBLMaturityResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetSBLTotalMaturedUnitByMasterID;
        ''' forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetSBLTotalMaturedUnitByMasterID(ByVal request As PelnoVik.RS_Transaction.GetSBLTotalMaturedUnitByMasterIDRequest) As PelnoVik.RS_Transaction.GetSBLTotalMaturedUnitByMasterIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetSBLTotalMaturedUnitByMasterID
            Return MyBase.Channel.GetSBLTotalMaturedUnitByMasterID(request)
        End Function
        
        ''' <summary>
        ''' Returns one Double for a master ID; the total is computed by the service and simply
        ''' relayed.
        ''' </summary>
        Public Function GetSBLTotalMaturedUnitByMasterID(ByVal v_sMasterID As String) As Double
            Dim inValue As PelnoVik.RS_Transaction.GetSBLTotalMaturedUnitByMasterIDRequest = New PelnoVik.RS_Transaction.GetSBLTotalMaturedUnitByMasterIDRequest()
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As PelnoVik.RS_Transaction.GetSBLTotalMaturedUnitByMasterIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetSBLTotalMaturedUnitByMasterID(inValue)
            Return retVal.GetSBLTotalMaturedUnitByMasterIDResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.GetCLAByParcelID; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_GetCLAByParcelID(ByVal request As PelnoVik.RS_Transaction.GetCLAByParcelIDRequest) As PelnoVik.RS_Transaction.GetCLAByParcelIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetCLAByParcelID
            Return MyBase.Channel.GetCLAByParcelID(request)
        End Function
        
        ''' <summary>
        ''' Sends a parcel ID and returns a single string exactly as the service sends it.
        ''' </summary>
        Public Function GetCLAByParcelID(ByVal v_sParcelID As String) As String
            Dim inValue As PelnoVik.RS_Transaction.GetCLAByParcelIDRequest = New PelnoVik.RS_Transaction.GetCLAByParcelIDRequest()
            inValue.v_sParcelID = v_sParcelID
            Dim retVal As PelnoVik.RS_Transaction.GetCLAByParcelIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetCLAByParcelID(inValue)
            Return retVal.GetCLAByParcelIDResult
        End Function
        
        ''' <summary>
        ''' Another operation with no message contract: no arguments, no result, a direct channel
        ''' call. The call still waits for the operation to complete unless the contract marks it
        ''' one-way.
        ''' </summary>
        Public Sub RollSBLMaturityInterest() Implements PelnoVik.RS_Transaction.ITransactionService.RollSBLMaturityInterest
            MyBase.Channel.RollSBLMaturityInterest
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for GetSBLHoldingView; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSBLHoldingView(ByVal request As PelnoVik.RS_Transaction.GetSBLHoldingViewRequest) As PelnoVik.RS_Transaction.GetSBLHoldingViewResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetSBLHoldingView
            Return MyBase.Channel.GetSBLHoldingView(request)
        End Function
        
        ''' <summary>
        ''' Sends a business date, fund code and stock code and returns
        ''' dsProLenBo.sp_SBLHoldingViewDataTable.
        ''' </summary>
        Public Function GetSBLHoldingView(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsProLenBo.sp_SBLHoldingViewDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetSBLHoldingViewRequest = New PelnoVik.RS_Transaction.GetSBLHoldingViewRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_Transaction.GetSBLHoldingViewResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetSBLHoldingView(inValue)
            Return retVal.GetSBLHoldingViewResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetSBLInterestByMasterIDDate; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSBLInterestByMasterIDDate(ByVal request As PelnoVik.RS_Transaction.GetSBLInterestByMasterIDDateRequest) As PelnoVik.RS_Transaction.GetSBLInterestByMasterIDDateResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetSBLInterestByMasterIDDate
            Return MyBase.Channel.GetSBLInterestByMasterIDDate(request)
        End Function
        
        ''' <summary>
        ''' Sends a master ID, an interest date and a matured quantity, and returns a Double. The
        ''' figure is calculated remotely; for example, passing a quantity of 100 only transmits
        ''' 100, and any scaling is the service's.
        ''' </summary>
        Public Function GetSBLInterestByMasterIDDate(ByVal v_sMasterID As String, ByVal v_dtInterestDate As Date, ByVal v_dMaturedQuantity As Double) As Double
            Dim inValue As PelnoVik.RS_Transaction.GetSBLInterestByMasterIDDateRequest = New PelnoVik.RS_Transaction.GetSBLInterestByMasterIDDateRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dtInterestDate = v_dtInterestDate
            inValue.v_dMaturedQuantity = v_dMaturedQuantity
            Dim retVal As PelnoVik.RS_Transaction.GetSBLInterestByMasterIDDateResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetSBLInterestByMasterIDDate(inValue)
            Return retVal.GetSBLInterestByMasterIDDateResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for IncomeAdjUpdateTran; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function IncomeAdjUpdateTran(ByVal request As PelnoVik.RS_Transaction.IncomeAdjUpdateTranRequest) As PelnoVik.RS_Transaction.IncomeAdjUpdateTranResponse Implements PelnoVik.RS_Transaction.ITransactionService.IncomeAdjUpdateTran
            Return MyBase.Channel.IncomeAdjUpdateTran(request)
        End Function
        
        ''' <summary>
        ''' Sends 21 values: a transaction ID, sixteen Double amounts, remarks, the Boolean
        ''' v_chkBackDated and two dates. It returns the string IncomeAdjUpdateTranResult.
        ''' </summary>
        Public Function IncomeAdjUpdateTran(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double, ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double, ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double, ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date) As String
            Dim inValue As PelnoVik.RS_Transaction.IncomeAdjUpdateTranRequest = New PelnoVik.RS_Transaction.IncomeAdjUpdateTranRequest()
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
            Dim retVal As PelnoVik.RS_Transaction.IncomeAdjUpdateTranResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).IncomeAdjUpdateTran(inValue)
            Return retVal.IncomeAdjUpdateTranResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function IncomeAdjSplitTran(ByVal request As PelnoVik.RS_Transaction.IncomeAdjSplitTranRequest) As PelnoVik.RS_Transaction.IncomeAdjSplitTranResponse Implements PelnoVik.RS_Transaction.ITransactionService.IncomeAdjSplitTran
            Return MyBase.Channel.IncomeAdjSplitTran(request)
        End Function
        
        ''' <summary>
        ''' Shares the exact 21-parameter signature of IncomeAdjUpdateTran and fills an identically
        ''' shaped request. Only the request type, and so the operation reached, differs, so
        ''' choosing between update and split is purely a matter of which method is called.
        ''' </summary>
        Public Function IncomeAdjSplitTran(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double, ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double, ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double, ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date) As String
            Dim inValue As PelnoVik.RS_Transaction.IncomeAdjSplitTranRequest = New PelnoVik.RS_Transaction.IncomeAdjSplitTranRequest()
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
            Dim retVal As PelnoVik.RS_Transaction.IncomeAdjSplitTranResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).IncomeAdjSplitTran(inValue)
            Return retVal.IncomeAdjSplitTranResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetFoDORDAVIOTransactionTrn_Error; forwards the empty
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOTransactionTrn_Error(ByVal request As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrn_ErrorRequest) As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrn_ErrorResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetFoDORDAVIOTransactionTrn_Error
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrn_Error(request)
        End Function
        
        ''' <summary>
        ''' Parameterless. It returns
        ''' RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable, the table type that
        ''' UpdateFoDORDAVIOTransactionTrn and the validation method below also use.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrn_Error() As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrn_ErrorRequest = New PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrn_ErrorRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrn_ErrorResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetFoDORDAVIOTransactionTrn_Error(inValue)
            Return retVal.GetFoDORDAVIOTransactionTrn_ErrorResult
        End Function
        
        ''' <summary>
        ''' Renamed explicit member bound to ITransactionService.UpdateFoDORDAVIOTransactionTrn;
        ''' forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_Transaction_ITransactionService_UpdateFoDORDAVIOTransactionTrn(ByVal request As PelnoVik.RS_Transaction.UpdateFoDORDAVIOTransactionTrnRequest) As PelnoVik.RS_Transaction.UpdateFoDORDAVIOTransactionTrnResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateFoDORDAVIOTransactionTrn
            Return MyBase.Channel.UpdateFoDORDAVIOTransactionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the DsProGenFo transaction table and discards the response, so rows fetched by the
        ''' error query can be corrected and written back.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOTransactionTrn(ByVal v_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            Dim inValue As PelnoVik.RS_Transaction.UpdateFoDORDAVIOTransactionTrnRequest = New PelnoVik.RS_Transaction.UpdateFoDORDAVIOTransactionTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateFoDORDAVIOTransactionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' A direct channel call returning a Double count with no message objects.
        ''' GetXenosSchedulerExceptionCount below returns its count as an Integer, so the two counts
        ''' need different handling in calling code.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrn_ErrorCount() As Double Implements PelnoVik.RS_Transaction.ITransactionService.GetFoDORDAVIOTransactionTrn_ErrorCount
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrn_ErrorCount
        End Function
        
        ''' <summary>
        ''' Explicit contract member for ValidateXenosImportData; forwards the request, including
        ''' the caller's table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ValidateXenosImportData(ByVal request As PelnoVik.RS_Transaction.ValidateXenosImportDataRequest) As PelnoVik.RS_Transaction.ValidateXenosImportDataResponse Implements PelnoVik.RS_Transaction.ITransactionService.ValidateXenosImportData
            Return MyBase.Channel.ValidateXenosImportData(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef, so the caller's variable is both sent and then replaced by the table in
        ''' the response. v_bFix is a plain Boolean passed through.
        ''' </summary>
        Public Sub ValidateXenosImportData(ByRef r_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_bFix As Boolean)
            Dim inValue As PelnoVik.RS_Transaction.ValidateXenosImportDataRequest = New PelnoVik.RS_Transaction.ValidateXenosImportDataRequest()
            inValue.r_DT = r_DT
            inValue.v_bFix = v_bFix
            Dim retVal As PelnoVik.RS_Transaction.ValidateXenosImportDataResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).ValidateXenosImportData(inValue)
            ' Rebinds only the caller's variable. Any other variable that still refers to the
            ' table originally passed in is not updated by this assignment. If the call throws,
            ' r_DT keeps pointing at the original table.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Explicit contract member for GetFoDORDAVIOTransactionTrnByUploadFlagEXC; forwards the
        ''' empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC(ByVal request As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest) As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetFoDORDAVIOTransactionTrnByUploadFlagEXC
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrnByUploadFlagEXC(request)
        End Function
        
        ''' <summary>
        ''' Parameterless query returning the DsProGenFo transaction table; any filtering is fixed
        ''' by the operation and cannot be changed by the caller.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXC() As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest = New PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetFoDORDAVIOTransactionTrnByUploadFlagEXC(inValue)
            Return retVal.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for the bond-upload variant; forwards the empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(ByVal request As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest) As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload
            Return MyBase.Channel.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(request)
        End Function
        
        ''' <summary>
        ''' Same return type as the previous method and also parameterless; the two differ only in
        ''' the remote operation invoked.
        ''' </summary>
        Public Function GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload() As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest = New PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload(inValue)
            Return retVal.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for ImportFromProgramInvestorTranUploadFile; forwards the
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportFromProgramInvestorTranUploadFile(ByVal request As PelnoVik.RS_Transaction.ImportFromProgramInvestorTranUploadFileRequest) As PelnoVik.RS_Transaction.ImportFromProgramInvestorTranUploadFileResponse Implements PelnoVik.RS_Transaction.ITransactionService.ImportFromProgramInvestorTranUploadFile
            Return MyBase.Channel.ImportFromProgramInvestorTranUploadFile(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped DataTable with 17 further values: four stock codes, two dates, a
        ''' buy/sell string, eight Double pool amounts, a pool fund and a broker. It returns a
        ''' Boolean. The pool amounts are sent as given and are not totalled or cross-checked here.
        ''' </summary>
        Public Function ImportFromProgramInvestorTranUploadFile(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCodeMarket As String, ByVal v_sStockCodeUT As String, ByVal v_sStockCodePM As String, ByVal v_sStockCodePI As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate_PI As Date, ByVal v_sBuySell As String, ByVal v_dPoolPrice As Double, ByVal v_dPoolUnit As Double, ByVal v_dPoolNP As Double, ByVal v_dPoolSD As Double, ByVal v_dPoolCF As Double, ByVal v_dPoolBF As Double, ByVal v_dPoolST As Double, ByVal v_dPoolGP As Double, ByVal v_sPoolFund As String, ByVal v_sBroker As String) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.ImportFromProgramInvestorTranUploadFileRequest = New PelnoVik.RS_Transaction.ImportFromProgramInvestorTranUploadFileRequest()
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
            Dim retVal As PelnoVik.RS_Transaction.ImportFromProgramInvestorTranUploadFileResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).ImportFromProgramInvestorTranUploadFile(inValue)
            Return retVal.ImportFromProgramInvestorTranUploadFileResult
        End Function
        
        ''' <summary>
        ''' A direct channel call without message objects. r_iRec is ByRef and handed straight to
        ''' the channel proxy, so updating it is left to the proxy's own ByRef handling rather than
        ''' copied back from a response object as in the other methods.
        ''' </summary>
        Public Sub GetAMLTransactionMonitoring(ByVal v_dtEndDate As Date, ByRef r_iRec As Integer) Implements PelnoVik.RS_Transaction.ITransactionService.GetAMLTransactionMonitoring
            MyBase.Channel.GetAMLTransactionMonitoring(v_dtEndDate, r_iRec)
        End Sub
        
        ''' <summary>
        ''' Direct channel call returning an Integer count with no arguments or message objects.
        ''' </summary>
        Public Function GetXenosSchedulerExceptionCount() As Integer Implements PelnoVik.RS_Transaction.ITransactionService.GetXenosSchedulerExceptionCount
            Return MyBase.Channel.GetXenosSchedulerExceptionCount
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetXenosSchedulerException; forwards the empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetXenosSchedulerException(ByVal request As PelnoVik.RS_Transaction.GetXenosSchedulerExceptionRequest) As PelnoVik.RS_Transaction.GetXenosSchedulerExceptionResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetXenosSchedulerException
            Return MyBase.Channel.GetXenosSchedulerException(request)
        End Function
        
        ''' <summary>
        ''' Parameterless. It returns RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable,
        ''' the only method here whose result comes from that dataset.
        ''' </summary>
        Public Function GetXenosSchedulerException() As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetXenosSchedulerExceptionRequest = New PelnoVik.RS_Transaction.GetXenosSchedulerExceptionRequest()
            Dim retVal As PelnoVik.RS_Transaction.GetXenosSchedulerExceptionResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetXenosSchedulerException(inValue)
            Return retVal.GetXenosSchedulerExceptionResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for GetPosTrnForEditingScreen; forwards the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPosTrnForEditingScreen(ByVal request As PelnoVik.RS_Transaction.GetPosTrnForEditingScreenRequest) As PelnoVik.RS_Transaction.GetPosTrnForEditingScreenResponse Implements PelnoVik.RS_Transaction.ITransactionService.GetPosTrnForEditingScreen
            Return MyBase.Channel.GetPosTrnForEditingScreen(request)
        End Function
        
        ''' <summary>
        ''' Sends a transaction code, an accounting date, an end date, an account and a fund, and
        ''' returns LorvoVexPositionTrnDataTable. That result can be passed to
        ''' UpdateLorvoVexPositionTrn after editing.
        ''' </summary>
        Public Function GetPosTrnForEditingScreen(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal v_sFund As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_Transaction.GetPosTrnForEditingScreenRequest = New PelnoVik.RS_Transaction.GetPosTrnForEditingScreenRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sAccount = v_sAccount
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_Transaction.GetPosTrnForEditingScreenResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).GetPosTrnForEditingScreen(inValue)
            Return retVal.GetPosTrnForEditingScreenResult
        End Function
        
        ''' <summary>
        ''' Explicit contract member for UpdateTransactionBatchID; forwards the request, including
        ''' both ByRef values as the caller set them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateTransactionBatchID(ByVal request As PelnoVik.RS_Transaction.UpdateTransactionBatchIDRequest) As PelnoVik.RS_Transaction.UpdateTransactionBatchIDResponse Implements PelnoVik.RS_Transaction.ITransactionService.UpdateTransactionBatchID
            Return MyBase.Channel.UpdateTransactionBatchID(request)
        End Function
        
        ''' <summary>
        ''' The only method here with two ByRef outputs, v_sBatchID and v_sErrMsg, alongside the
        ''' input DataTable v_sDT, which is a table despite its s prefix. Both outputs are sent with
        ''' the request and replaced from the response. The Boolean UpdateTransactionBatchIDResult
        ''' is returned last.
        ''' </summary>
        Public Function UpdateTransactionBatchID(ByVal v_sDT As System.Data.DataTable, ByRef v_sBatchID As String, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Transaction.UpdateTransactionBatchIDRequest = New PelnoVik.RS_Transaction.UpdateTransactionBatchIDRequest()
            inValue.v_sDT = v_sDT
            inValue.v_sBatchID = v_sBatchID
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_Transaction.UpdateTransactionBatchIDResponse = CType(Me,PelnoVik.RS_Transaction.ITransactionService).UpdateTransactionBatchID(inValue)
            ' Both outputs are copied before the return, so the caller sees the batch ID and the
            ' message together. For example, passing "" and "" and receiving "B1" and "ok" leaves
            ' v_sBatchID = "B1" and v_sErrMsg = "ok". If the call throws, neither variable
            ' changes.
            v_sBatchID = retVal.v_sBatchID
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.UpdateTransactionBatchIDResult
        End Function
    End Class
End Namespace
