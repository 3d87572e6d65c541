Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexMasterExtRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexMasterExtRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As _SELDALIX_GenerateEODTrialBalanceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GenerateEODTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GenerateEODTransactionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GenerateEODHoldingPositionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GenerateEODManualJournalRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GenerateEODManualJournalRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _RadarAuditTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As _RadarAuditTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetCNDNJournalEntriesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CheckRecordCountRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckRecordCountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TBCashFlagItemRowChangeEventHandler(ByVal sender As Object, ByVal e As TBCashFlagItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub BoAAAPHMExcelColRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMExcelColRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FENNODEX_AIMS_CAVCRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_CAVCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FENNODEX_AIMS_NAVRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_NAVRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FENNODEX_AIMS_TSCFRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_TSCFRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexManualJournalTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexManualJournalTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub BoAAAPHMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexCashFXAvgCostHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexCashFXAvgCostHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexPositionMstHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexDailyTrialBalanceMstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDailyTrialBalanceMstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexDailyTrialBalanceMstTBCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexAttributionWrkRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexAttributionWrkRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexMasterExtHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexMasterExtHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexNavTwrrHstRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexNavTwrrHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub BoAAAPHMTempTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMTempTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub BoAAACPExpoHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAACPExpoHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub BoAAACPExpoMstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAACPExpoMstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexSettlementTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexSettlementTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub aaServiceViewRowChangeEventHandler(ByVal sender As Object, ByVal e As aaServiceViewRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexSettTranRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettTranRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnCheckTranRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnCheckTranRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnSelectSumGainsRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnSelectSumGainsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnFundBrokerExpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnFundBrokerExpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnComBrokerExpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTrnLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTrnLookUpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexNavTwrrHst_BloombergAIMRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectActiveFundListRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionSettMasterDetailSelectRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexSettlementMasterDetailSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexSettlementMasterDetailSelectRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spRollPendingListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As spRollPendingListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spRollPendingListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spRollPendingListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexMasterExtRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LorvoVexMasterExtRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexMasterExtRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexMasterExtRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spFOAAATrnBatchProcessCSHRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As spFOAAATrnBatchProcessCSHRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spFOAAATrnBatchProcessCSHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spFOAAATrnBatchProcessCSHRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_CheckPendingSettlementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As sp_CheckPendingSettlementRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_CheckPendingSettlementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_CheckPendingSettlementRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _SELDALIX_GenerateEODTrialBalanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _SELDALIX_GenerateEODTrialBalanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _SELDALIX_GenerateEODTrialBalanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_GenerateEODTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SELDALIX_GenerateEODTransactionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_GenerateEODTransactionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_GenerateEODTransactionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_GenerateEODHoldingPositionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SELDALIX_GenerateEODHoldingPositionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_GenerateEODHoldingPositionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_GenerateEODHoldingPositionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SELDALIX_GetWrapFeeJournalEntriesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_GetWrapFeeJournalEntriesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_GenerateEODManualJournalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SELDALIX_GenerateEODManualJournalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_GenerateEODManualJournalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_GenerateEODManualJournalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
