Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("LorvoVexAttributionWrk")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexAttributionWrkDataTable(ds.Tables("LorvoVexAttributionWrk")))
            End If
            If (Not (ds.Tables("pGetTotFVByFund")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTotFVByFundDataTable(ds.Tables("pGetTotFVByFund")))
            End If
            If (Not (ds.Tables("pGetTotFVByFundByDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTotFVByFundByDateDataTable(ds.Tables("pGetTotFVByFundByDate")))
            End If
            If (Not (ds.Tables("LorvoVexDailyTrialBalanceMstTBCheck")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexDailyTrialBalanceMstTBCheckDataTable(ds.Tables("LorvoVexDailyTrialBalanceMstTBCheck")))
            End If
            If (Not (ds.Tables("TBCashFlagItem")) Is Nothing) Then
                MyBase.Tables.Add(New TBCashFlagItemDataTable(ds.Tables("TBCashFlagItem")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnSelectNetProceedSCMtm")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable(ds.Tables("pLorvoVexPositionTrnSelectNetProceedSCMtm")))
            End If
            If (Not (ds.Tables("pGetTrnTotFVCostByFundByDate")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTrnTotFVCostByFundByDateDataTable(ds.Tables("pGetTrnTotFVCostByFundByDate")))
            End If
            If (Not (ds.Tables("pGetMVFCByAssetClass")) Is Nothing) Then
                MyBase.Tables.Add(New pGetMVFCByAssetClassDataTable(ds.Tables("pGetMVFCByAssetClass")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnFundBrokerExp")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnFundBrokerExpDataTable(ds.Tables("pLorvoVexPositionTrnFundBrokerExp")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnComBrokerExp")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnComBrokerExpDataTable(ds.Tables("pLorvoVexPositionTrnComBrokerExp")))
            End If
            If (Not (ds.Tables("sp_TaxGainsDisposalByFund")) Is Nothing) Then
                MyBase.Tables.Add(New sp_TaxGainsDisposalByFundDataTable(ds.Tables("sp_TaxGainsDisposalByFund")))
            End If
            If (Not (ds.Tables("sp_GetFinYearStart")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetFinYearStartDataTable(ds.Tables("sp_GetFinYearStart")))
            End If
            If (Not (ds.Tables("sp_GetFinYearEnd")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetFinYearEndDataTable(ds.Tables("sp_GetFinYearEnd")))
            End If
            If (Not (ds.Tables("pLorvoVexSettlementMasterDetailSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexSettlementMasterDetailSelectDataTable(ds.Tables("pLorvoVexSettlementMasterDetailSelect")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnLookUp")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnLookUpDataTable(ds.Tables("pLorvoVexPositionTrnLookUp")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstGetRetainProfit")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstGetRetainProfit")))
            End If
            If (Not (ds.Tables("v_LorvoVexDailyTBMst")) Is Nothing) Then
                MyBase.Tables.Add(New v_LorvoVexDailyTBMstDataTable(ds.Tables("v_LorvoVexDailyTBMst")))
            End If
            If (Not (ds.Tables("pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL")) Is Nothing) Then
                MyBase.Tables.Add(New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable(ds.Tables("pv_LorvoVexDailyTBMstGetLstYearUnrealisedGL")))
            End If
            If (Not (ds.Tables("pv_LorvoVexDailyTBMstEndOfYearRollover")) Is Nothing) Then
                MyBase.Tables.Add(New pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable(ds.Tables("pv_LorvoVexDailyTBMstEndOfYearRollover")))
            End If
            If (Not (ds.Tables("BoAAACPExpoHst")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAACPExpoHstDataTable(ds.Tables("BoAAACPExpoHst")))
            End If
            If (Not (ds.Tables("BoAAACPExpoMst")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAACPExpoMstDataTable(ds.Tables("BoAAACPExpoMst")))
            End If
            If (Not (ds.Tables("sp_GenAccountMovement")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenAccountMovementDataTable(ds.Tables("sp_GenAccountMovement")))
            End If
            If (Not (ds.Tables("sp_AccMovementDtl")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccMovementDtlDataTable(ds.Tables("sp_AccMovementDtl")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlag")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlag")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRoll")))
            End If
            If (Not (ds.Tables("pLorvoVexSettlementTrnSelectTotRoundingAdj")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable(ds.Tables("pLorvoVexSettlementTrnSelectTotRoundingAdj")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectActiveFundList")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectActiveFundListDataTable(ds.Tables("pLorvoVexPositionMstHstSelectActiveFundList")))
            End If
            If (Not (ds.Tables("pLorvoVexManualJournalTrnSelectExpImp")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexManualJournalTrnSelectExpImpDataTable(ds.Tables("pLorvoVexManualJournalTrnSelectExpImp")))
            End If
            If (Not (ds.Tables("pGetLimitPercentage")) Is Nothing) Then
                MyBase.Tables.Add(New pGetLimitPercentageDataTable(ds.Tables("pGetLimitPercentage")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstGenerateTB")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstGenerateTBDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstGenerateTB")))
            End If
            If (Not (ds.Tables("pLorvoVexSettlementTrnSelectSumGains")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexSettlementTrnSelectSumGainsDataTable(ds.Tables("pLorvoVexSettlementTrnSelectSumGains")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnSelectSumGains")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnSelectSumGainsDataTable(ds.Tables("pLorvoVexPositionTrnSelectSumGains")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID")))
            End If
            If (Not (ds.Tables("sp_SYSAccCheckingTool")) Is Nothing) Then
                MyBase.Tables.Add(New sp_SYSAccCheckingToolDataTable(ds.Tables("sp_SYSAccCheckingTool")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstEOYRolling")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstEOYRollingDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstEOYRolling")))
            End If
            If (Not (ds.Tables("pLorvoVexSettlementTrnUpdateBnkAmtBySettleID")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable(ds.Tables("pLorvoVexSettlementTrnUpdateBnkAmtBySettleID")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable(ds.Tables("pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnCheckTran")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnCheckTranDataTable(ds.Tables("pLorvoVexPositionTrnCheckTran")))
            End If
            If (Not (ds.Tables("sp_CheckInvalidTran_PriceThresHold")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CheckInvalidTran_PriceThresHoldDataTable(ds.Tables("sp_CheckInvalidTran_PriceThresHold")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetDerHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable(ds.Tables("pvLorvoVexPositionMstHstGetDerHoldingSelect")))
            End If
            If (Not (ds.Tables("pPriceChangeCheck")) Is Nothing) Then
                MyBase.Tables.Add(New pPriceChangeCheckDataTable(ds.Tables("pPriceChangeCheck")))
            End If
            If (Not (ds.Tables("sp_GetRebateAmtList")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetRebateAmtListDataTable(ds.Tables("sp_GetRebateAmtList")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetBidHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable(ds.Tables("pvLorvoVexPositionMstHstGetBidHoldingSelect")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckDataTable(ds.Tables("sp_EodPriceCheck")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckBND")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckBNDDataTable(ds.Tables("sp_EodPriceCheckBND")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectPerfAttrData")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectPerfAttrDataDataTable(ds.Tables("pLorvoVexPositionMstHstSelectPerfAttrData")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectBndSPMat")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectBndSPMatDataTable(ds.Tables("pLorvoVexPositionMstHstSelectBndSPMat")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetBNDHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetBNDHoldingDataTable(ds.Tables("pvLorvoVexPositionMstHstGetBNDHolding")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassDetail")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable(ds.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassDetail")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetEqtHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable(ds.Tables("pvLorvoVexPositionMstHstGetEqtHoldingSelect")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetCashHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable(ds.Tables("pvLorvoVexPositionMstHstGetCashHoldingSelect")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectCurCorp")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectCurCorpDataTable(ds.Tables("pLorvoVexPositionMstHstSelectCurCorp")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock")))
            End If
            If (Not (ds.Tables("CheckRecordCount")) Is Nothing) Then
                MyBase.Tables.Add(New CheckRecordCountDataTable(ds.Tables("CheckRecordCount")))
            End If
            If (Not (ds.Tables("v_LorvoVexSettlementTrnReversal")) Is Nothing) Then
                MyBase.Tables.Add(New v_LorvoVexSettlementTrnReversalDataTable(ds.Tables("v_LorvoVexSettlementTrnReversal")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock")))
            End If
            If (Not (ds.Tables("sp_EodExchangeCheckDCI")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodExchangeCheckDCIDataTable(ds.Tables("sp_EodExchangeCheckDCI")))
            End If
            If (Not (ds.Tables("sp_EodLCDCheckBND")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodLCDCheckBNDDataTable(ds.Tables("sp_EodLCDCheckBND")))
            End If
            If (Not (ds.Tables("sp_EodPYTMCheckBND")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPYTMCheckBNDDataTable(ds.Tables("sp_EodPYTMCheckBND")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckDCF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckDCFDataTable(ds.Tables("sp_EodPriceCheckDCF")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetDCIHoldingForMaturity")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable(ds.Tables("pvLorvoVexPositionMstHstGetDCIHoldingForMaturity")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckIRS")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckIRSDataTable(ds.Tables("sp_EodPriceCheckIRS")))
            End If
            If (Not (ds.Tables("sp_EodZeroPriceCheckPDT")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodZeroPriceCheckPDTDataTable(ds.Tables("sp_EodZeroPriceCheckPDT")))
            End If
            If (Not (ds.Tables("LorvoVexMasterExtHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexMasterExtHstDataTable(ds.Tables("LorvoVexMasterExtHst")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstExtHst")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstExtHstDataTable(ds.Tables("pvLorvoVexPositionMstExtHst")))
            End If
            If (Not (ds.Tables("pvLorvoVexDailyTrialBalanceMstGetGST")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexDailyTrialBalanceMstGetGSTDataTable(ds.Tables("pvLorvoVexDailyTrialBalanceMstGetGST")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetEqtImpairmentHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable(ds.Tables("pvLorvoVexPositionMstHstGetEqtImpairmentHolding")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTranSettMasterDetailSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTranSettMasterDetailSelectDataTable(ds.Tables("pLorvoVexPositionTranSettMasterDetailSelect")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionSettMasterDetailSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionSettMasterDetailSelectDataTable(ds.Tables("pLorvoVexPositionSettMasterDetailSelect")))
            End If
            If (Not (ds.Tables("sp_EodExchangeCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodExchangeCheckDataTable(ds.Tables("sp_EodExchangeCheck")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectCurrentUTFHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectCurrentUTFHolding")))
            End If
            If (Not (ds.Tables("sp_UpdateAccType")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateAccTypeDataTable(ds.Tables("sp_UpdateAccType")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckDLN")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckDLNDataTable(ds.Tables("sp_EodPriceCheckDLN")))
            End If
            If (Not (ds.Tables("LorvoVexPositionTrn_CPListByTradeDate_EQTSBL")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable(ds.Tables("LorvoVexPositionTrn_CPListByTradeDate_EQTSBL")))
            End If
            If (Not (ds.Tables("sp_UpdateStockCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateStockCodeDataTable(ds.Tables("sp_UpdateStockCode")))
            End If
            If (Not (ds.Tables("LorvoVexCashFXAvgCostHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexCashFXAvgCostHstDataTable(ds.Tables("LorvoVexCashFXAvgCostHst")))
            End If
            If (Not (ds.Tables("spGenCashFXAvgCost")) Is Nothing) Then
                MyBase.Tables.Add(New spGenCashFXAvgCostDataTable(ds.Tables("spGenCashFXAvgCost")))
            End If
            If (Not (ds.Tables("spGetPortHoldingMatch")) Is Nothing) Then
                MyBase.Tables.Add(New spGetPortHoldingMatchDataTable(ds.Tables("spGetPortHoldingMatch")))
            End If
            If (Not (ds.Tables("LorvoVexManualJournalTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexManualJournalTrnDataTable(ds.Tables("LorvoVexManualJournalTrn")))
            End If
            If (Not (ds.Tables("LorvoVexSettlementTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexSettlementTrnDataTable(ds.Tables("LorvoVexSettlementTrn")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable(ds.Tables("pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail")))
            End If
            If (Not (ds.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable(ds.Tables("pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC")))
            End If
            If (Not (ds.Tables("sp_EodCurveCheckDCF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodCurveCheckDCFDataTable(ds.Tables("sp_EodCurveCheckDCF")))
            End If
            If (Not (ds.Tables("v_LorvoVexPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New v_LorvoVexPositionTrnDataTable(ds.Tables("v_LorvoVexPositionTrn")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionTrnGetTrnMstExt")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionTrnGetTrnMstExtDataTable(ds.Tables("pvLorvoVexPositionTrnGetTrnMstExt")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetBndHoldingSelect")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable(ds.Tables("pvLorvoVexPositionMstHstGetBndHoldingSelect")))
            End If
            If (Not (ds.Tables("pLorvoVexSettTran")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexSettTranDataTable(ds.Tables("pLorvoVexSettTran")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectMstNProdDetail")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectMstNProdDetailDataTable(ds.Tables("pLorvoVexPositionMstHstSelectMstNProdDetail")))
            End If
            If (Not (ds.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable(ds.Tables("aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo")))
            End If
            If (Not (ds.Tables("spTransferFXGains")) Is Nothing) Then
                MyBase.Tables.Add(New spTransferFXGainsDataTable(ds.Tables("spTransferFXGains")))
            End If
            If (Not (ds.Tables("BoAAAPHMTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAPHMTrnDataTable(ds.Tables("BoAAAPHMTrn")))
            End If
            If (Not (ds.Tables("BoAAAPHMExcelCol")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAPHMExcelColDataTable(ds.Tables("BoAAAPHMExcelCol")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstGetFWDHoldingForMaturity")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable(ds.Tables("pvLorvoVexPositionMstHstGetFWDHoldingForMaturity")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund")))
            End If
            If (Not (ds.Tables("v_LorvoVexPositionMstHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_LorvoVexPositionMstHstDataTable(ds.Tables("v_LorvoVexPositionMstHst")))
            End If
            If (Not (ds.Tables("spRollByProduct")) Is Nothing) Then
                MyBase.Tables.Add(New spRollByProductDataTable(ds.Tables("spRollByProduct")))
            End If
            If (Not (ds.Tables("spUpdateMstByEventID")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateMstByEventIDDataTable(ds.Tables("spUpdateMstByEventID")))
            End If
            If (Not (ds.Tables("pLorvoVexNavTwrrHst_BloombergAIM")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexNavTwrrHst_BloombergAIMDataTable(ds.Tables("pLorvoVexNavTwrrHst_BloombergAIM")))
            End If
            If (Not (ds.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity")) Is Nothing) Then
                MyBase.Tables.Add(New spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable(ds.Tables("spGetMissOutMaturedCshHoldingToGenerateMaturity")))
            End If
            If (Not (ds.Tables("sp_GetBloombergIntegrationPosition")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetBloombergIntegrationPositionDataTable(ds.Tables("sp_GetBloombergIntegrationPosition")))
            End If
            If (Not (ds.Tables("sp_GetMstDistinctByFundStockMasterID")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetMstDistinctByFundStockMasterIDDataTable(ds.Tables("sp_GetMstDistinctByFundStockMasterID")))
            End If
            If (Not (ds.Tables("sp_EodValMethod_Main")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodValMethod_MainDataTable(ds.Tables("sp_EodValMethod_Main")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable(ds.Tables("pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID")))
            End If
            If (Not (ds.Tables("LorvoVexDailyTrialBalanceMst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexDailyTrialBalanceMstDataTable(ds.Tables("LorvoVexDailyTrialBalanceMst")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable(ds.Tables("pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal")))
            End If
            If (Not (ds.Tables("spFOAAATrnProcess")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnProcessDataTable(ds.Tables("spFOAAATrnProcess")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionTrnGetFWDTrnList")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionTrnGetFWDTrnListDataTable(ds.Tables("pvLorvoVexPositionTrnGetFWDTrnList")))
            End If
            If (Not (ds.Tables("spFOAAATrnProcessMJ")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnProcessMJDataTable(ds.Tables("spFOAAATrnProcessMJ")))
            End If
            If (Not (ds.Tables("spXenosFWDMaturityRecon")) Is Nothing) Then
                MyBase.Tables.Add(New spXenosFWDMaturityReconDataTable(ds.Tables("spXenosFWDMaturityRecon")))
            End If
            If (Not (ds.Tables("BoAAAPHMTempTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAPHMTempTrnDataTable(ds.Tables("BoAAAPHMTempTrn")))
            End If
            If (Not (ds.Tables("LorvoVexNavTwrrHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexNavTwrrHstDataTable(ds.Tables("LorvoVexNavTwrrHst")))
            End If
            If (Not (ds.Tables("spUpdateTrnDefLCDNCDMatDate")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateTrnDefLCDNCDMatDateDataTable(ds.Tables("spUpdateTrnDefLCDNCDMatDate")))
            End If
            If (Not (ds.Tables("sp_BoHoldingCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoHoldingCheckDataTable(ds.Tables("sp_BoHoldingCheck")))
            End If
            If (Not (ds.Tables("pv_LorvoVexPositionTrnSelectUnSettleTrn")) Is Nothing) Then
                MyBase.Tables.Add(New pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable(ds.Tables("pv_LorvoVexPositionTrnSelectUnSettleTrn")))
            End If
            If (Not (ds.Tables("spFOAAATrnBatchProcessEQTAvg")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnBatchProcessEQTAvgDataTable(ds.Tables("spFOAAATrnBatchProcessEQTAvg")))
            End If
            If (Not (ds.Tables("sp_BBG_ZALRORENTranCsh")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BBG_ZALRORENTranCshDataTable(ds.Tables("sp_BBG_ZALRORENTranCsh")))
            End If
            If (Not (ds.Tables("sp_CYSATIX_DailyPosition")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CYSATIX_DailyPositionDataTable(ds.Tables("sp_CYSATIX_DailyPosition")))
            End If
            If (Not (ds.Tables("sp_RENNOTIA_DailyTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RENNOTIA_DailyTransactionDataTable(ds.Tables("sp_RENNOTIA_DailyTransaction")))
            End If
            If (Not (ds.Tables("sp_BBG_ZALRORENTranBndEqtCis")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BBG_ZALRORENTranBndEqtCisDataTable(ds.Tables("sp_BBG_ZALRORENTranBndEqtCis")))
            End If
            If (Not (ds.Tables("sp_BBG_ZALRORENTranCis")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BBG_ZALRORENTranCisDataTable(ds.Tables("sp_BBG_ZALRORENTranCis")))
            End If
            If (Not (ds.Tables("_RadarAuditTrn")) Is Nothing) Then
                MyBase.Tables.Add(New _RadarAuditTrnDataTable(ds.Tables("_RadarAuditTrn")))
            End If
            If (Not (ds.Tables("spRollTB")) Is Nothing) Then
                MyBase.Tables.Add(New spRollTBDataTable(ds.Tables("spRollTB")))
            End If
            If (Not (ds.Tables("sp_UpdateRatingStageFrmBPAMStatic")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateRatingStageFrmBPAMStaticDataTable(ds.Tables("sp_UpdateRatingStageFrmBPAMStatic")))
            End If
            If (Not (ds.Tables("sp_UpdateBNDStagePdfHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateBNDStagePdfHstDataTable(ds.Tables("sp_UpdateBNDStagePdfHst")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectCurrentGENHolding")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectCurrentGENHolding")))
            End If
            If (Not (ds.Tables("sp_EodPriceCheckUTF")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EodPriceCheckUTFDataTable(ds.Tables("sp_EodPriceCheckUTF")))
            End If
            If (Not (ds.Tables("sp_ClientViewTrans")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ClientViewTransDataTable(ds.Tables("sp_ClientViewTrans")))
            End If
            If (Not (ds.Tables("aaServiceView")) Is Nothing) Then
                MyBase.Tables.Add(New aaServiceViewDataTable(ds.Tables("aaServiceView")))
            End If
            If (Not (ds.Tables("LorvoVexPositionTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexPositionTrnDataTable(ds.Tables("LorvoVexPositionTrn")))
            End If
            If (Not (ds.Tables("LorvoVexPositionMstHst")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexPositionMstHstDataTable(ds.Tables("LorvoVexPositionMstHst")))
            End If
            If (Not (ds.Tables("pGetCurrentEquityHoldingByFIFO")) Is Nothing) Then
                MyBase.Tables.Add(New pGetCurrentEquityHoldingByFIFODataTable(ds.Tables("pGetCurrentEquityHoldingByFIFO")))
            End If
            If (Not (ds.Tables("sp_AccountMovement")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccountMovementDataTable(ds.Tables("sp_AccountMovement")))
            End If
            If (Not (ds.Tables("sp_AccountViewListing")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccountViewListingDataTable(ds.Tables("sp_AccountViewListing")))
            End If
            If (Not (ds.Tables("sp_ClientViewListing")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ClientViewListingDataTable(ds.Tables("sp_ClientViewListing")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnCountTranByVoucherID")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnCountTranByVoucherIDDataTable(ds.Tables("pLorvoVexPositionTrnCountTranByVoucherID")))
            End If
            If (Not (ds.Tables("sp_SELDALIXGenerateTrnClientAvailableHolding")) Is Nothing) Then
                MyBase.Tables.Add(New sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable(ds.Tables("sp_SELDALIXGenerateTrnClientAvailableHolding")))
            End If
            If (Not (ds.Tables("sp_SELDALIXGenerateTrnClientHoldingEOD")) Is Nothing) Then
                MyBase.Tables.Add(New sp_SELDALIXGenerateTrnClientHoldingEODDataTable(ds.Tables("sp_SELDALIXGenerateTrnClientHoldingEOD")))
            End If
            If (Not (ds.Tables("sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable(ds.Tables("sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate")))
            End If
            If (Not (ds.Tables("FENNODEX_AIMS_NAV")) Is Nothing) Then
                MyBase.Tables.Add(New FENNODEX_AIMS_NAVDataTable(ds.Tables("FENNODEX_AIMS_NAV")))
            End If
            If (Not (ds.Tables("FENNODEX_AIMS_TSCF")) Is Nothing) Then
                MyBase.Tables.Add(New FENNODEX_AIMS_TSCFDataTable(ds.Tables("FENNODEX_AIMS_TSCF")))
            End If
            If (Not (ds.Tables("SELDALIX_GetCNDNJournalEntries")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GetCNDNJournalEntriesDataTable(ds.Tables("SELDALIX_GetCNDNJournalEntries")))
            End If
            If (Not (ds.Tables("SELDALIX_GetCNDNJournalEntries_BankInterest")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GetCNDNJournalEntries_BankInterestDataTable(ds.Tables("SELDALIX_GetCNDNJournalEntries_BankInterest")))
            End If
            If (Not (ds.Tables("FENNODEX_AIMS_CAVC")) Is Nothing) Then
                MyBase.Tables.Add(New FENNODEX_AIMS_CAVCDataTable(ds.Tables("FENNODEX_AIMS_CAVC")))
            End If
            If (Not (ds.Tables("spRollPendingList")) Is Nothing) Then
                MyBase.Tables.Add(New spRollPendingListDataTable(ds.Tables("spRollPendingList")))
            End If
            If (Not (ds.Tables("LorvoVexMasterExt")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexMasterExtDataTable(ds.Tables("LorvoVexMasterExt")))
            End If
            If (Not (ds.Tables("spFOAAATrnBatchProcessCSH")) Is Nothing) Then
                MyBase.Tables.Add(New spFOAAATrnBatchProcessCSHDataTable(ds.Tables("spFOAAATrnBatchProcessCSH")))
            End If
            If (Not (ds.Tables("sp_CheckPendingSettlement")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CheckPendingSettlementDataTable(ds.Tables("sp_CheckPendingSettlement")))
            End If
            If (Not (ds.Tables("SELDALIX-GenerateEODTrialBalance")) Is Nothing) Then
                MyBase.Tables.Add(New _SELDALIX_GenerateEODTrialBalanceDataTable(ds.Tables("SELDALIX-GenerateEODTrialBalance")))
            End If
            If (Not (ds.Tables("SELDALIX_GenerateEODTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GenerateEODTransactionDataTable(ds.Tables("SELDALIX_GenerateEODTransaction")))
            End If
            If (Not (ds.Tables("SELDALIX_GenerateEODHoldingPosition")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GenerateEODHoldingPositionDataTable(ds.Tables("SELDALIX_GenerateEODHoldingPosition")))
            End If
            If (Not (ds.Tables("SELDALIX_GetWrapFeeJournalEntries")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GetWrapFeeJournalEntriesDataTable(ds.Tables("SELDALIX_GetWrapFeeJournalEntries")))
            End If
            If (Not (ds.Tables("SELDALIX_GenerateEODManualJournal")) Is Nothing) Then
                MyBase.Tables.Add(New SELDALIX_GenerateEODManualJournalDataTable(ds.Tables("SELDALIX_GenerateEODManualJournal")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
