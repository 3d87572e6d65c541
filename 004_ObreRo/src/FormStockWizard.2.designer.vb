Partial Class FormStockWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        CType(Me.CmbBndCurCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndIntSector.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndKLSESector.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndIssuerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndListedTrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndISINCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndStockName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndStockCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BondP2.SuspendLayout()
        CType(Me.gcBondP2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBondP2.SuspendLayout()
        CType(Me.CmbBndValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEffectiveMaturity.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEffectiveMaturity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndStockCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpBNDIssueDt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtpBNDIssueDt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndTrustee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndCustodian.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndBondType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndSecuredFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndForeignStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndSpecVal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndExcelBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndHolidayBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndCallableDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndCallableDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndMaturityDateNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndMaturityDateNCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndNCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndLCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndLCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBndMaturityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndCustodianAdd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndNCDAdjustment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndCreditScore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndLCDAdjustment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndCoupon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBndFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EquityP2.SuspendLayout()
        CType(Me.gcEquityP2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcEquityP2.SuspendLayout()
        CType(Me.cmbEqtValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEqtLotRoundingOverwrite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calEqtExePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEqtCusAddDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEqtStockType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEqtStockExchange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEqtBoard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEqtMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEqtMaturityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEqtForeignStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEqtExeDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEqtExeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEqtUnitTrust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEqtParValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEqtOC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEqtOC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEqtTranCall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEqtPaidUpCap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DerMain.SuspendLayout()
        CType(Me.gcDer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDer.SuspendLayout()
        CType(Me.cmbDerValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerStockCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerDeclare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerIDSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerIssuerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerExchange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerCountryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDerRebatableRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerCurCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerCPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDerISINCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerListedFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DerP2.SuspendLayout()
        CType(Me.gcDerP2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDerP2.SuspendLayout()
        CType(Me.CalcMultiplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAutoGenStockCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDerDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDerStockName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDerStockCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TABType.SuspendLayout()
        Me.TPDCF.SuspendLayout()
        CType(Me.gcCurrFwd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcCurrFwd.SuspendLayout()
        CType(Me.CmbDerCFFloatCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerCFFixCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPDFA.SuspendLayout()
        CType(Me.GrpDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpDF.SuspendLayout()
        CType(Me.cmbDerMultipleContract.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerFAMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerFAMaturityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcDerMaxContractLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDerSMDPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcDerFAStrikePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDerBMDPaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDerClearingFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDerSpreadDeposit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPDOP.SuspendLayout()
        CType(Me.GrpOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpOption.SuspendLayout()
        CType(Me.dtpDerOPMaturityDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerOPMaturityDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerOptPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcDerOPStrikePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDerOptAE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPDRS.SuspendLayout()
        CType(Me.GrpRS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpRS.SuspendLayout()
        CType(Me.cmbDerRSBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerRSFloatCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerRSFixCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioDerRSRateIndex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcDerRSFrecuency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerRSLCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerRSLCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerRSNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDerRSNCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPDLN.SuspendLayout()
        CType(Me.GrpDL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpDL.SuspendLayout()
        CType(Me.txtDerLinkedAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDerLNInterestRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDerLNLCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDerLNLCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDerLNNCD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDerLNNCD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPDCI.SuspendLayout()
        CType(Me.GrpDCI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpDCI.SuspendLayout()
        CType(Me.cmbDerDCICurrPair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerDCIBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerDCICshCp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerDCIAltCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDerDCIBaseCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ForexMain.SuspendLayout()
        CType(Me.gcFrxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcFrxMain.SuspendLayout()
        CType(Me.cmbFrxValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxStockCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxCPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxWithHoldingTax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxDecla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxIDSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcFrxRebateRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxCountryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxCurr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxCurr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxListedTrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxBasis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxFBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFrxIslamic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxISINCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxCurr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxCurr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrxStockName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ForwardMain.SuspendLayout()
        CType(Me.gcFwdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcFwdMain.SuspendLayout()
        CType(Me.cmbFwdValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdStockCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdCurrPair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcFwdMultiplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdSettleCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdHedgeCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdSettleCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdStockDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdStockName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdDeclare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdIDSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdIssuerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdExchange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdCountryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcFwdRebateRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdStockCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdCPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFwdISINCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFwdListed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageDuplicate.SuspendLayout()
        CType(Me.gcDupNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDupNew.SuspendLayout()
        CType(Me.pcDupNewCshCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcDupNewCshCode.SuspendLayout()
        CType(Me.cmbDupNewCshType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDupNewCshCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDupNewCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDupNewDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDupNewName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDupNewCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDupOrigin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcDupOrigin.SuspendLayout()
        CType(Me.TxtDupOriDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDupOriName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDupOriCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.mmMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BondP3.SuspendLayout()
        CType(Me.gcBondPG3Floater, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBondPG3Floater.SuspendLayout()
        CType(Me.txtBndSpread.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbVariationType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBNDBenchmark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBondPG3Inflation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBondPG3Inflation.SuspendLayout()
        CType(Me.TxtBNDBaseIVal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBBNDIndexCalcCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBBndIndexCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIndexType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IRSMain.SuspendLayout()
        CType(Me.gcIRSMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcIRSMain.SuspendLayout()
        CType(Me.pcTxIRSCurrAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcTxIRSCurrAll.SuspendLayout()
        CType(Me.txtIRSCur2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIRSCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIRSFixTenor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcTxtIRSCurr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcTxtIRSCurr1.SuspendLayout()
        CType(Me.txtIRSCur1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcIRSAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcIRSAll.SuspendLayout()
        CType(Me.cmbIRSValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSStockCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSSettleCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcIRSFixTenor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSIDSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSIssuerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSCPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSDeclare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIRSISINCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSCountryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcIRSRebatableRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSStockCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSExchange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcIRSMultiplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSListed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcIRSCurrPair, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcIRSCurrPair.SuspendLayout()
        CType(Me.cmbIRSCurrPair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSRoundCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIRSStockDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIRSStockName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIRSType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIRSType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageProperty.SuspendLayout()
        CType(Me.gcProMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProMain.SuspendLayout()
        CType(Me.CmbProActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProLocationRating.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProLocationCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbProType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbProCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbProCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPropertyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProStockCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LinkedNoteMain.SuspendLayout()
        CType(Me.gcLNMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcLNMain.SuspendLayout()
        CType(Me.pcTxLNCurrAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcTxLNCurrAll.SuspendLayout()
        CType(Me.txtLNCur2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLNCshCP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcTxLNCurr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcTxLNCurr1.SuspendLayout()
        CType(Me.txtLNCur1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcLNCurrAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcLNCurrAll.SuspendLayout()
        CType(Me.cmbLNValMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNComplianceAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNStockCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNSettleCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNIDSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNIssuerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNCPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNAssetClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNDeclare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLNISINCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNCountryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcLNRebatableRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNStockCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNRebatableFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNExchange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNIslamicFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNListed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcLNCurrPair, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcLNCurrPair.SuspendLayout()
        CType(Me.cmbLNCurrPair.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNRoundCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLNStockDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLNStockName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLNType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLNType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BondP4.SuspendLayout()
        CType(Me.gcAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBondPG4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBondPG4.SuspendLayout()
        CType(Me.CmbCollateralType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbECLStage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbStECLRating.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndRatingAgency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpBndP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpBndMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpSecTypeNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpEqtP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpEqtMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerCF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerFA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerLN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDerDCI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpFwd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDuplicate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpIRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpLinkedNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpBndP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpBndP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDupCSH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpDupCshExclCP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SecurityType
        '
        Me.SecurityType.Controls.Add(Me.GrpSelection)
        Me.SecurityType.Controls.Add(Me.GrpStep1)
        Me.SecurityType.DescriptionText = ""
        Me.SecurityType.Name = "SecurityType"
        Me.SecurityType.Size = New System.Drawing.Size(795, 443)
        Me.SecurityType.Text = "SecurityTypeText"
        '
        'GrpSelection
        '
        Me.GrpSelection.Controls.Add(Me.RadioGrpMode)
        Me.GrpSelection.Controls.Add(Me.CmbStockCode)
        Me.GrpSelection.Controls.Add(Me.LblType)
        Me.GrpSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrpSelection.Location = New System.Drawing.Point(225, 0)
        Me.GrpSelection.Name = "GrpSelection"
        Me.GrpSelection.Size = New System.Drawing.Size(570, 443)
        Me.GrpSelection.TabIndex = 4
        Me.GrpSelection.Text = "GrpSelection"
        '
        'RadioGrpMode
        '
        Me.RadioGrpMode.Location = New System.Drawing.Point(23, 31)
        Me.RadioGrpMode.Name = "RadioGrpMode"
        Me.RadioGrpMode.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGrpMode.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGrpMode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGrpMode.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "New"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Edit"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Duplicate")})
        Me.RadioGrpMode.Size = New System.Drawing.Size(372, 37)
        Me.RadioGrpMode.TabIndex = 10
        '
        'CmbStockCode
        '
        Me.CmbStockCode.Location = New System.Drawing.Point(27, 103)
        Me.CmbStockCode.Name = "CmbStockCode"
        Me.CmbStockCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbStockCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbStockCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbStockCode.Properties.DropDownRows = 8
        Me.CmbStockCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbStockCode.Properties.HotTrackItems = False
        Me.CmbStockCode.Properties.NullText = ""
        Me.CmbStockCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbStockCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbStockCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbStockCode.Size = New System.Drawing.Size(200, 20)
        Me.CmbStockCode.TabIndex = 3
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpMain.SetValidationRule(Me.CmbStockCode, ConditionValidationRule1)
        '
        'LblType
        '
        Me.LblType.Location = New System.Drawing.Point(27, 84)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(37, 13)
        Me.LblType.TabIndex = 9
        Me.LblType.Text = "LblType"
        '
        'GrpStep1
        '
        Me.GrpStep1.Controls.Add(Me.RadioGrpStep1)
        Me.GrpStep1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GrpStep1.Location = New System.Drawing.Point(0, 0)
        Me.GrpStep1.Name = "GrpStep1"
        Me.GrpStep1.Size = New System.Drawing.Size(225, 443)
        Me.GrpStep1.TabIndex = 5
        Me.GrpStep1.Text = "GrpStep1"
        '
        'RadioGrpStep1
        '
        Me.RadioGrpStep1.Location = New System.Drawing.Point(24, 32)
        Me.RadioGrpStep1.Name = "RadioGrpStep1"
        Me.RadioGrpStep1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGrpStep1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGrpStep1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGrpStep1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Bond Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cash Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Currency Forward Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Derivative Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Equity Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Forex Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Swap Security"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Linked Note Security")})
        Me.RadioGrpStep1.Size = New System.Drawing.Size(168, 216)
        Me.RadioGrpStep1.TabIndex = 1
        '
        'Wizard
        '
        Me.Wizard.Appearance.PageTitle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wizard.Appearance.PageTitle.Options.UseFont = True
        Me.Wizard.CancelText = "btnWizCancel"
        Me.Wizard.Controls.Add(Me.SecurityType)
        Me.Wizard.Controls.Add(Me.CompletionWizardPage1)
        Me.Wizard.Controls.Add(Me.EquityMainPage)
        Me.Wizard.Controls.Add(Me.CashMainPage)
        Me.Wizard.Controls.Add(Me.BondMainPage)
        Me.Wizard.Controls.Add(Me.BondP2)
        Me.Wizard.Controls.Add(Me.EquityP2)
        Me.Wizard.Controls.Add(Me.DerMain)
        Me.Wizard.Controls.Add(Me.DerP2)
        Me.Wizard.Controls.Add(Me.ForexMain)
        Me.Wizard.Controls.Add(Me.ForwardMain)
        Me.Wizard.Controls.Add(Me.PageDuplicate)
        Me.Wizard.Controls.Add(Me.BondP3)
        Me.Wizard.Controls.Add(Me.IRSMain)
        Me.Wizard.Controls.Add(Me.PageProperty)
        Me.Wizard.Controls.Add(Me.LinkedNoteMain)
        Me.Wizard.Controls.Add(Me.BondP4)
        Me.Wizard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wizard.FinishText = "btnWizFinish"
        Me.Wizard.HeaderImage = My.Resources.Resources.Fendaren_Icon_Wizard_B
        Me.Wizard.ImageWidth = 159
        Me.Wizard.Name = "Wizard"
        Me.Wizard.NextText = "btnWizNext"
        Me.Wizard.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.SecurityType, Me.CashMainPage, Me.EquityMainPage, Me.EquityP2, Me.BondMainPage, Me.BondP2, Me.BondP3, Me.BondP4, Me.DerMain, Me.DerP2, Me.ForexMain, Me.ForwardMain, Me.IRSMain, Me.PageProperty, Me.PageDuplicate, Me.LinkedNoteMain, Me.CompletionWizardPage1})
        Me.Wizard.PreviousText = "btnWizBack"
        Me.Wizard.Size = New System.Drawing.Size(827, 586)
        Me.Wizard.UseAcceptButton = False
        Me.Wizard.UseCancelButton = False
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Controls.Add(Me.chkLimitWiz)
        Me.CompletionWizardPage1.Controls.Add(Me.chkVetoWiz)
        Me.CompletionWizardPage1.Controls.Add(Me.chkRptAttWiz)
        Me.CompletionWizardPage1.FinishText = "CompletionWizardPage1FinishText"
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.ProceedText = "CompletionWizardPage1ProceedText"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(636, 454)
        Me.CompletionWizardPage1.Text = "CompletionWizardPage1Text"
        '
        'chkLimitWiz
        '
        Me.chkLimitWiz.Location = New System.Drawing.Point(24, 107)
        Me.chkLimitWiz.Name = "chkLimitWiz"
        Me.chkLimitWiz.Properties.Caption = "chkLimitWiz"
        Me.chkLimitWiz.Size = New System.Drawing.Size(250, 18)
        Me.chkLimitWiz.TabIndex = 2
        '
        'chkVetoWiz
        '
        Me.chkVetoWiz.Location = New System.Drawing.Point(24, 82)
        Me.chkVetoWiz.Name = "chkVetoWiz"
        Me.chkVetoWiz.Properties.Caption = "chkVetoWiz"
        Me.chkVetoWiz.Size = New System.Drawing.Size(250, 18)
        Me.chkVetoWiz.TabIndex = 1
        '
        'chkRptAttWiz
        '
        Me.chkRptAttWiz.Location = New System.Drawing.Point(24, 57)
        Me.chkRptAttWiz.Name = "chkRptAttWiz"
        Me.chkRptAttWiz.Properties.Caption = "chkRptAttWiz"
        Me.chkRptAttWiz.Size = New System.Drawing.Size(250, 18)
        Me.chkRptAttWiz.TabIndex = 0
        '
        'EquityMainPage
        '
        Me.EquityMainPage.Controls.Add(Me.gcEquityMain)
        Me.EquityMainPage.DescriptionText = ""
        Me.EquityMainPage.Name = "EquityMainPage"
        Me.EquityMainPage.Size = New System.Drawing.Size(795, 443)
        Me.EquityMainPage.Text = "EquityMainPageText"
        '
        'gcEquityMain
        '
        Me.gcEquityMain.Controls.Add(Me.BtnMapStock)
        Me.gcEquityMain.Controls.Add(Me.lblEqtComplianceAssetClass)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtComplianceAssetClass)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtStockCycle)
        Me.gcEquityMain.Controls.Add(Me.TxtEqtIssuedSize)
        Me.gcEquityMain.Controls.Add(Me.lblEqtDecla)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtDecla)
        Me.gcEquityMain.Controls.Add(Me.lblEqtIDSource)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtIDSource)
        Me.gcEquityMain.Controls.Add(Me.lblEQTNewCodeStatus)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtLowerCostMV)
        Me.gcEquityMain.Controls.Add(Me.lblEqtLowerCostMV)
        Me.gcEquityMain.Controls.Add(Me.lblEqtRebatableFlag)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtRebatableFlag)
        Me.gcEquityMain.Controls.Add(Me.lblEqtRebatableRate)
        Me.gcEquityMain.Controls.Add(Me.calEqtRebatableRate)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtCountryID)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtCurCode)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtAssetClass)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtAccType)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtIntSector)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtKLSESector)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtIssuerCode)
        Me.gcEquityMain.Controls.Add(Me.txtEqtDescription)
        Me.gcEquityMain.Controls.Add(Me.txtEqtStockName)
        Me.gcEquityMain.Controls.Add(Me.txtEqtStockCode)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtIslamicFlag)
        Me.gcEquityMain.Controls.Add(Me.lblEqtIslamic)
        Me.gcEquityMain.Controls.Add(Me.lblEqtListed)
        Me.gcEquityMain.Controls.Add(Me.CmbEqtListedTrade)
        Me.gcEquityMain.Controls.Add(Me.lblEqtISINCode)
        Me.gcEquityMain.Controls.Add(Me.txtEqtISINCode)
        Me.gcEquityMain.Controls.Add(Me.lblEqtCountryID)
        Me.gcEquityMain.Controls.Add(Me.lblEqtStockCycle)
        Me.gcEquityMain.Controls.Add(Me.lblEqtAssetClass)
        Me.gcEquityMain.Controls.Add(Me.lblEqtCurrCode)
        Me.gcEquityMain.Controls.Add(Me.lblEqtAccType)
        Me.gcEquityMain.Controls.Add(Me.lblEqtInternalSector)
        Me.gcEquityMain.Controls.Add(Me.lblEqtKLSESector)
        Me.gcEquityMain.Controls.Add(Me.lblEqtIssuerCode)
        Me.gcEquityMain.Controls.Add(Me.lblEqtIssuedSize)
        Me.gcEquityMain.Controls.Add(Me.lblEqtDesc)
        Me.gcEquityMain.Controls.Add(Me.lblEqtStockName)
        Me.gcEquityMain.Controls.Add(Me.lblEqtStokCode)
        Me.gcEquityMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcEquityMain.Location = New System.Drawing.Point(0, 0)
        Me.gcEquityMain.Name = "gcEquityMain"
        Me.gcEquityMain.Size = New System.Drawing.Size(795, 443)
        Me.gcEquityMain.TabIndex = 0
        Me.gcEquityMain.Text = "gcEquityMain"
        '
        'BtnMapStock
        '
        Me.BtnMapStock.Location = New System.Drawing.Point(696, 168)
        Me.BtnMapStock.Name = "BtnMapStock"
        Me.BtnMapStock.Size = New System.Drawing.Size(75, 23)
        Me.BtnMapStock.TabIndex = 14
        Me.BtnMapStock.Text = "Mapping"
        '
        'lblEqtComplianceAssetClass
        '
        Me.lblEqtComplianceAssetClass.Location = New System.Drawing.Point(75, 276)
        Me.lblEqtComplianceAssetClass.Name = "lblEqtComplianceAssetClass"
        Me.lblEqtComplianceAssetClass.Size = New System.Drawing.Size(132, 13)
        Me.lblEqtComplianceAssetClass.TabIndex = 79
        Me.lblEqtComplianceAssetClass.Text = "lblEqtComplianceAssetClass"
        '
        'CmbEqtComplianceAssetClass
        '
        Me.CmbEqtComplianceAssetClass.Location = New System.Drawing.Point(220, 274)
        Me.CmbEqtComplianceAssetClass.Name = "CmbEqtComplianceAssetClass"
        Me.CmbEqtComplianceAssetClass.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEqtComplianceAssetClass.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEqtComplianceAssetClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Reload)})
        Me.CmbEqtComplianceAssetClass.Properties.DropDownRows = 8
        Me.CmbEqtComplianceAssetClass.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbEqtComplianceAssetClass.Properties.HotTrackItems = False
        Me.CmbEqtComplianceAssetClass.Properties.NullText = ""

    End Sub
End Class
