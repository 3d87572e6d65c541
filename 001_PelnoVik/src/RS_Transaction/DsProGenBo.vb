Option Strict Off
Option Explicit On

Namespace RS_Transaction
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each field below holds one typed table for this instance. Its name is "table" followed by
    ''' the table type name without the DataTable suffix. The field and its type have to be renamed
    ''' together, or the declaration no longer matches the type it holds.
    ''' </summary>
    Private tableLorvoVexAttributionWrk As LorvoVexAttributionWrkDataTable
    
    ''' <summary>
    ''' Despite the shared stem, this field and tablepGetTotFVByFundByDate below are separate fields
    ''' holding separate types, so assigning or clearing one leaves the other untouched.
    ''' </summary>
    Private tablepGetTotFVByFund As pGetTotFVByFundDataTable
    
    ''' <summary>
    ''' Like every table field here, this one has no initializer and holds Nothing until a value is
    ''' assigned; reading it before then yields Nothing rather than an empty table.
    ''' </summary>
    Private tablepGetTotFVByFundByDate As pGetTotFVByFundByDateDataTable
    
    ''' <summary>
    ''' Its type differs from LorvoVexDailyTrialBalanceMstDataTable, which
    ''' tableLorvoVexDailyTrialBalanceMst holds further down; the longer name marks a separate
    ''' field, and the two are assigned independently.
    ''' </summary>
    Private tableLorvoVexDailyTrialBalanceMstTBCheck As LorvoVexDailyTrialBalanceMstTBCheckDataTable
    
    Private tableTBCashFlagItem As TBCashFlagItemDataTable
    
    Private tablepLorvoVexPositionTrnSelectNetProceedSCMtm As pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable
    
    Private tablepGetTrnTotFVCostByFundByDate As pGetTrnTotFVCostByFundByDateDataTable
    
    ''' <summary>
    ''' Three fields share the MVFCByAssetClass stem: this one, the Detail one and the MCDetail one
    ''' further down. Each has its own type, so a change made to one of them does not reach the
    ''' others.
    ''' </summary>
    Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
    
    Private tablepLorvoVexPositionTrnFundBrokerExp As pLorvoVexPositionTrnFundBrokerExpDataTable
    
    Private tablepLorvoVexPositionTrnComBrokerExp As pLorvoVexPositionTrnComBrokerExpDataTable
    
    Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
    
    ''' <summary>
    ''' sp_GetFinYearStart and sp_GetFinYearEnd below form a matching pair of separate fields;
    ''' renaming one under the naming rule above leaves the other as it was.
    ''' </summary>
    Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
    
    Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
    
    Private tablepLorvoVexSettlementMasterDetailSelect As pLorvoVexSettlementMasterDetailSelectDataTable
    
    Private tablepLorvoVexPositionTrnLookUp As pLorvoVexPositionTrnLookUpDataTable
    
    Private tablepLorvoVexDailyTrialBalanceMstGetRetainProfit As pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
    
    Private tablev_LorvoVexDailyTBMst As v_LorvoVexDailyTBMstDataTable
    
    Private tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
    
    Private tablepv_LorvoVexDailyTBMstEndOfYearRollover As pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
    
    Private tableBoAAACPExpoHst As BoAAACPExpoHstDataTable
    
    Private tableBoAAACPExpoMst As BoAAACPExpoMstDataTable
    
    Private tablesp_GenAccountMovement As sp_GenAccountMovementDataTable
    
    Private tablesp_AccMovementDtl As sp_AccMovementDtlDataTable
    
    ''' <summary>
    ''' tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC further down holds a different type
    ''' whose name differs only by the MC suffix, so the two must not be swapped when a table is
    ''' picked by name.
    ''' </summary>
    Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlag As pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
    
    Private tablepLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable
    
    Private tablepLorvoVexSettlementTrnSelectTotRoundingAdj As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
    
    Private tablepLorvoVexPositionMstHstSelectActiveFundList As pLorvoVexPositionMstHstSelectActiveFundListDataTable
    
    ''' <summary>
    ''' tableLorvoVexManualJournalTrn further down holds the table named for the same journal stem,
    ''' without the p prefix and the SelectExpImp suffix; the two are separate fields.
    ''' </summary>
    Private tablepLorvoVexManualJournalTrnSelectExpImp As pLorvoVexManualJournalTrnSelectExpImpDataTable
    
    Private tablepGetLimitPercentage As pGetLimitPercentageDataTable
    
    Private tablepLorvoVexDailyTrialBalanceMstGenerateTB As pLorvoVexDailyTrialBalanceMstGenerateTBDataTable
    
    Private tablepLorvoVexSettlementTrnSelectSumGains As pLorvoVexSettlementTrnSelectSumGainsDataTable
    
    Private tablepLorvoVexPositionTrnSelectSumGains As pLorvoVexPositionTrnSelectSumGainsDataTable
    
    Private tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
    
    Private tablesp_SYSAccCheckingTool As sp_SYSAccCheckingToolDataTable
    
    Private tablepLorvoVexDailyTrialBalanceMstEOYRolling As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
    
    Private tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
    
    Private tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
    
    Private tablepLorvoVexPositionTrnCheckTran As pLorvoVexPositionTrnCheckTranDataTable
    
    Private tablesp_CheckInvalidTran_PriceThresHold As sp_CheckInvalidTran_PriceThresHoldDataTable
    
    Private tablepvLorvoVexPositionMstHstGetDerHoldingSelect As pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
    
    Private tablepPriceChangeCheck As pPriceChangeCheckDataTable
    
    Private tablesp_GetRebateAmtList As sp_GetRebateAmtListDataTable
    
    Private tablepvLorvoVexPositionMstHstGetBidHoldingSelect As pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable
    
    ''' <summary>
    ''' sp_EodPriceCheck is the bare name of a family. The BND, DCF, IRS, DLN and UTF variants each
    ''' have their own field and type, and tablesp_EodZeroPriceCheckPDT differs again by the word
    ''' Zero.
    ''' </summary>
    Private tablesp_EodPriceCheck As sp_EodPriceCheckDataTable
    
    Private tablesp_EodPriceCheckBND As sp_EodPriceCheckBNDDataTable
    
    Private tablepLorvoVexPositionMstHstSelectPerfAttrData As pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
    
    Private tablepLorvoVexPositionMstHstSelectBndSPMat As pLorvoVexPositionMstHstSelectBndSPMatDataTable
    
    ''' <summary>
    ''' Visual Basic identifiers ignore letter case, so a new field spelled like this one with Bnd
    ''' in place of BND would clash with it. The existing
    ''' tablepvLorvoVexPositionMstHstGetBndHoldingSelect avoids that clash only through its Select
    ''' suffix.
    ''' </summary>
    Private tablepvLorvoVexPositionMstHstGetBNDHolding As pvLorvoVexPositionMstHstGetBNDHoldingDataTable
    
    Private tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
    
    Private tablepvLorvoVexPositionMstHstGetEqtHoldingSelect As pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
    
    ''' <summary>
    ''' The name ends in byStock. tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund
    ''' further down adds Fund and is a separate field with a separate type.
    ''' </summary>
    Private tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable
    
    Private tablepvLorvoVexPositionMstHstGetCashHoldingSelect As pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
    
    Private tablepLorvoVexPositionMstHstSelectCurCorp As pLorvoVexPositionMstHstSelectCurCorpDataTable
    
    Private tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
    
    Private tableCheckRecordCount As CheckRecordCountDataTable
    
    Private tablev_LorvoVexSettlementTrnReversal As v_LorvoVexSettlementTrnReversalDataTable
    
    Private tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
    
    Private tablesp_EodExchangeCheckDCI As sp_EodExchangeCheckDCIDataTable
    
    Private tablesp_EodLCDCheckBND As sp_EodLCDCheckBNDDataTable
    
    Private tablesp_EodPYTMCheckBND As sp_EodPYTMCheckBNDDataTable
    
    Private tablesp_EodPriceCheckDCF As sp_EodPriceCheckDCFDataTable
    
    Private tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
    
    Private tablesp_EodPriceCheckIRS As sp_EodPriceCheckIRSDataTable
    
    Private tablesp_EodZeroPriceCheckPDT As sp_EodZeroPriceCheckPDTDataTable
    
    ''' <summary>
    ''' tableLorvoVexMasterExt further down drops the Hst suffix and is a separate field.
    ''' tablepvLorvoVexPositionMstExtHst below is a third, with the pv prefix and Position in its
    ''' name.
    ''' </summary>
    Private tableLorvoVexMasterExtHst As LorvoVexMasterExtHstDataTable
    
    Private tablepvLorvoVexPositionMstExtHst As pvLorvoVexPositionMstExtHstDataTable
    
    Private tablepvLorvoVexDailyTrialBalanceMstGetGST As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
    
    Private tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
    
    ''' <summary>
    ''' This name and the one below differ only by the word Tran, and each field holds its own type.
    ''' </summary>
    Private tablepLorvoVexPositionTranSettMasterDetailSelect As pLorvoVexPositionTranSettMasterDetailSelectDataTable
    
    Private tablepLorvoVexPositionSettMasterDetailSelect As pLorvoVexPositionSettMasterDetailSelectDataTable
    
    Private tablesp_EodExchangeCheck As sp_EodExchangeCheckDataTable
    
    Private tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
    
    Private tablesp_UpdateAccType As sp_UpdateAccTypeDataTable
    
    Private tablesp_EodPriceCheckDLN As sp_EodPriceCheckDLNDataTable
    
    Private tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
    
    Private tablesp_UpdateStockCode As sp_UpdateStockCodeDataTable
    
    ''' <summary>
    ''' tablespGenCashFXAvgCost below shares the CashFXAvgCost part of the name but holds a
    ''' different type.
    ''' </summary>
    Private tableLorvoVexCashFXAvgCostHst As LorvoVexCashFXAvgCostHstDataTable
    
    Private tablespGenCashFXAvgCost As spGenCashFXAvgCostDataTable
    
    Private tablespGetPortHoldingMatch As spGetPortHoldingMatchDataTable
    
    Private tableLorvoVexManualJournalTrn As LorvoVexManualJournalTrnDataTable
    
    Private tableLorvoVexSettlementTrn As LorvoVexSettlementTrnDataTable
    
    Private tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
    
    Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
    
    Private tablesp_EodCurveCheckDCF As sp_EodCurveCheckDCFDataTable
    
    ''' <summary>
    ''' The v_ prefix is part of the type name. tableLorvoVexPositionTrn near the end holds the
    ''' table with no prefix, and tablev_LorvoVexPositionMstHst stands in the same relation to
    ''' tableLorvoVexPositionMstHst.
    ''' </summary>
    Private tablev_LorvoVexPositionTrn As v_LorvoVexPositionTrnDataTable
    
    Private tablepvLorvoVexPositionTrnGetTrnMstExt As pvLorvoVexPositionTrnGetTrnMstExtDataTable
    
    Private tablepvLorvoVexPositionMstHstGetBndHoldingSelect As pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
    
    Private tablepLorvoVexSettTran As pLorvoVexSettTranDataTable
    
    Private tablepLorvoVexPositionMstHstSelectMstNProdDetail As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
    
    Private tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
    
    Private tablespTransferFXGains As spTransferFXGainsDataTable
    
    ''' <summary>
    ''' tableBoAAAPHMTempTrn further down differs from this one only by Temp; the two are separate
    ''' fields of separate types.
    ''' </summary>
    Private tableBoAAAPHMTrn As BoAAAPHMTrnDataTable
    
    Private tableBoAAAPHMExcelCol As BoAAAPHMExcelColDataTable
    
    Private tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
    
    Private tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
    
    Private tablev_LorvoVexPositionMstHst As v_LorvoVexPositionMstHstDataTable
    
    Private tablespRollByProduct As spRollByProductDataTable
    
    Private tablespUpdateMstByEventID As spUpdateMstByEventIDDataTable
    
    Private tablepLorvoVexNavTwrrHst_BloombergAIM As pLorvoVexNavTwrrHst_BloombergAIMDataTable
    
    Private tablespGetMissOutMaturedCshHoldingToGenerateMaturity As spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
    
    Private tablesp_GetBloombergIntegrationPosition As sp_GetBloombergIntegrationPositionDataTable
    
    Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
    
    Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
    
    Private tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
    
    ''' <summary>
    ''' This is the trial-balance table with no prefix. Fields named on the same stem, such as the
    ''' SelectByCashFlag and GenerateTB ones above, each hold a type of their own.
    ''' </summary>
    Private tableLorvoVexDailyTrialBalanceMst As LorvoVexDailyTrialBalanceMstDataTable
    
    Private tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
    
    ''' <summary>
    ''' Four fields share the spFOAAATrn stem: Process, ProcessMJ, BatchProcessEQTAvg and
    ''' BatchProcessCSH, each with its own type.
    ''' </summary>
    Private tablespFOAAATrnProcess As spFOAAATrnProcessDataTable
    
    Private tablepvLorvoVexPositionTrnGetFWDTrnList As pvLorvoVexPositionTrnGetFWDTrnListDataTable
    
    Private tablespFOAAATrnProcessMJ As spFOAAATrnProcessMJDataTable
    
    Private tablespXenosFWDMaturityRecon As spXenosFWDMaturityReconDataTable
    
    Private tableBoAAAPHMTempTrn As BoAAAPHMTempTrnDataTable
    
    Private tableLorvoVexNavTwrrHst As LorvoVexNavTwrrHstDataTable
    
    Private tablespUpdateTrnDefLCDNCDMatDate As spUpdateTrnDefLCDNCDMatDateDataTable
    
    Private tablesp_BoHoldingCheck As sp_BoHoldingCheckDataTable
    
    Private tablepv_LorvoVexPositionTrnSelectUnSettleTrn As pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
    
    Private tablespFOAAATrnBatchProcessEQTAvg As spFOAAATrnBatchProcessEQTAvgDataTable
    
    Private tablesp_BBG_ZALRORENTranCsh As sp_BBG_ZALRORENTranCshDataTable
    
    Private tablesp_CYSATIX_DailyPosition As sp_CYSATIX_DailyPositionDataTable
    
    Private tablesp_RENNOTIA_DailyTransaction As sp_RENNOTIA_DailyTransactionDataTable
    
    Private tablesp_BBG_ZALRORENTranBndEqtCis As sp_BBG_ZALRORENTranBndEqtCisDataTable
    
    Private tablesp_BBG_ZALRORENTranCis As sp_BBG_ZALRORENTranCisDataTable
    
    ''' <summary>
    ''' The table type name here begins with an underscore, so the field name has "table" followed
    ''' directly by that underscore.
    ''' </summary>
    Private table_RadarAuditTrn As _RadarAuditTrnDataTable
    
    ''' <summary>
    ''' spRollTB, spRollByProduct above and spRollPendingList below all begin with spRoll, but they
    ''' are three separate fields with three types.
    ''' </summary>
    Private tablespRollTB As spRollTBDataTable
    
    Private tablesp_UpdateRatingStageFrmBPAMStatic As sp_UpdateRatingStageFrmBPAMStaticDataTable
    
    Private tablesp_UpdateBNDStagePdfHst As sp_UpdateBNDStagePdfHstDataTable
    
    Private tablepvLorvoVexPositionMstHstSelectCurrentGENHolding As pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
    
    Private tablesp_EodPriceCheckUTF As sp_EodPriceCheckUTFDataTable
    
    Private tablesp_ClientViewTrans As sp_ClientViewTransDataTable
    
    Private tableaaServiceView As aaServiceViewDataTable
    
    ''' <summary>
    ''' tableLorvoVexPositionTrn and tableLorvoVexPositionMstHst in the next field hold the tables
    ''' with no prefix. Many fields above are named after these stems, yet each is typed
    ''' independently of them.
    ''' </summary>
    Private tableLorvoVexPositionTrn As LorvoVexPositionTrnDataTable
    
    Private tableLorvoVexPositionMstHst As LorvoVexPositionMstHstDataTable
    
    Private tablepGetCurrentEquityHoldingByFIFO As pGetCurrentEquityHoldingByFIFODataTable
    
    Private tablesp_AccountMovement As sp_AccountMovementDataTable
    
    Private tablesp_AccountViewListing As sp_AccountViewListingDataTable
    
    Private tablesp_ClientViewListing As sp_ClientViewListingDataTable
    
    Private tablepLorvoVexPositionTrnCountTranByVoucherID As pLorvoVexPositionTrnCountTranByVoucherIDDataTable
    
    Private tablesp_SELDALIXGenerateTrnClientAvailableHolding As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
    
    Private tablesp_SELDALIXGenerateTrnClientHoldingEOD As sp_SELDALIXGenerateTrnClientHoldingEODDataTable
    
    Private tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable
    
    Private tableFENNODEX_AIMS_NAV As FENNODEX_AIMS_NAVDataTable
    
    Private tableFENNODEX_AIMS_TSCF As FENNODEX_AIMS_TSCFDataTable
    
    Private tableSELDALIX_GetCNDNJournalEntries As SELDALIX_GetCNDNJournalEntriesDataTable
    
    Private tableSELDALIX_GetCNDNJournalEntries_BankInterest As SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
    
    Private tableFENNODEX_AIMS_CAVC As FENNODEX_AIMS_CAVCDataTable
    
    Private tablespRollPendingList As spRollPendingListDataTable
    
    Private tableLorvoVexMasterExt As LorvoVexMasterExtDataTable
    
    Private tablespFOAAATrnBatchProcessCSH As spFOAAATrnBatchProcessCSHDataTable
    
    Private tablesp_CheckPendingSettlement As sp_CheckPendingSettlementDataTable
    
    ''' <summary>
    ''' This field has an underscore before "table", unlike the fields around it. A search for
    ''' fields by the usual "table" prefix will not find it.
    ''' </summary>
    Private _tableSELDALIX_GenerateEODTrialBalance As _SELDALIX_GenerateEODTrialBalanceDataTable
    
    ''' <summary>
    ''' This field and the GenerateEODHoldingPosition and GenerateEODManualJournal fields below keep
    ''' the usual table prefix. Their GenerateEODTrialBalance sibling above is spelled with a
    ''' leading underscore, so any handling of the group by name needs both spellings.
    ''' </summary>
    Private tableSELDALIX_GenerateEODTransaction As SELDALIX_GenerateEODTransactionDataTable
    
    Private tableSELDALIX_GenerateEODHoldingPosition As SELDALIX_GenerateEODHoldingPositionDataTable
    
    Private tableSELDALIX_GetWrapFeeJournalEntries As SELDALIX_GetWrapFeeJournalEntriesDataTable
    
    ''' <summary>
    ''' This field is Private, like every field here. Any part of the Partial class DsProGenBo can
    ''' use it, but code outside the class cannot reach it directly.
    ''' </summary>
    Private tableSELDALIX_GenerateEODManualJournal As SELDALIX_GenerateEODManualJournalDataTable
    
    ''' <summary>
    ''' IncludeSchema is the starting value. Unless it is changed, the full schema is written
    ''' alongside the data each time this set is serialized, such as when it is passed in a service
    ''' call. Every message therefore carries the schema as well as the rows, which makes it larger
    ''' than it would be under ExcludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' DebuggerNonUserCode marks the constructor as non-user code, so with Just My Code enabled the
    ''' debugger steps over it and breakpoints inside it may not be hit. GeneratedCode names the
    ''' tool that produced the constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        ' MyBase.New runs the parameterless DataSet constructor, which creates the Tables and
        ' Relations collections that the handlers below attach to. Visual Basic also requires this
        ' call to be the first statement of the constructor.
        MyBase.New
        ' BeginInit must come before InitClass, so that everything InitClass sets up is done while
        ' the set is marked as initializing. It is paired with EndInit below, and the set stays in
        ' that state until EndInit runs.
        Me.BeginInit
        ' InitClass has to stay between BeginInit and EndInit. If it is moved outside that
        ' bracket, its setup happens while the set is no longer treated as initializing.
        Me.InitClass
        ' AddressOf on Me ties the delegate to this instance, and SchemaChanged must be compatible
        ' with the (sender As Object, e As CollectionChangeEventArgs) signature. The local goes
        ' away after the constructor, but a RemoveHandler given a fresh AddressOf Me.SchemaChanged
        ' still matches, since delegates compare by target and method. That holds only if the
        ' signature matches exactly; a relaxed match builds a wrapper that does not compare equal.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Whatever InitClass does to Tables or Relations happens before these subscriptions, so it
        ' never reaches SchemaChanged. Only additions or removals made after construction raise
        ' the handler.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' The relation collection shares the handler instance with the table collection above. To
        ' detach it later, remove this same delegate from both collections.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the initialization opened by BeginInit and comes after the handlers are
        ' attached. If it is removed, the set is left marked as initializing for its whole life.
        Me.EndInit
    End Sub
    
End Class
End Namespace
