Partial Class FormFundWizard
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.Wizard = New DevExpress.XtraWizard.WizardControl()
        Me.CompletionWizardPage = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.chkFeeSetting = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFundAmla = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFundGrpWiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLimitWiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVetoWiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRptAttWiz = New DevExpress.XtraEditors.CheckEdit()
        Me.PageFundInfo_1 = New DevExpress.XtraWizard.WizardPage()
        Me.grpFundInfo = New DevExpress.XtraEditors.GroupControl()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.txtPerfFeeRate = New DevExpress.XtraEditors.TextEdit()
        Me.cmbPerfFeeFreq = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblPerfFeeRate = New System.Windows.Forms.Label()
        Me.LblPerfFeeFreq = New System.Windows.Forms.Label()
        Me.LblTrusteeFee = New System.Windows.Forms.Label()
        Me.CmbTrusteeFee = New FendarenControls.FendarenLookUpEdit()
        Me.LblEOYRolloverGrace = New System.Windows.Forms.Label()
        Me.CboEOYRolloverGrace = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbMirrorFund = New FendarenControls.FendarenLookUpEdit()
        Me.LabelMirrorFund = New System.Windows.Forms.Label()
        Me.btnImpRatio = New DevExpress.XtraEditors.SimpleButton()
        Me.LblIncPurificationFlag = New System.Windows.Forms.Label()
        Me.CmbIncPurificationFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblManagementFee = New System.Windows.Forms.Label()
        Me.CmbManagementFee = New FendarenControls.FendarenLookUpEdit()
        Me.LblModelCode = New System.Windows.Forms.Label()
        Me.txtModalCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblInvType = New System.Windows.Forms.Label()
        Me.CmbInvType = New FendarenControls.FendarenLookUpEdit()
        Me.CmbShadow = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelShadow = New System.Windows.Forms.Label()
        Me.CmbFundStrategy = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundStrategy = New System.Windows.Forms.Label()
        Me.LblFundGLPrefixMap = New System.Windows.Forms.Label()
        Me.txtFundGLPrefixMap = New DevExpress.XtraEditors.TextEdit()
        Me.txtADINumber = New DevExpress.XtraEditors.TextEdit()
        Me.CmbADI = New FendarenControls.FendarenLookUpEdit()
        Me.LblADINumber = New System.Windows.Forms.Label()
        Me.LblADI = New System.Windows.Forms.Label()
        Me.lblEqtInvType = New System.Windows.Forms.Label()
        Me.CmbEqtInvType = New FendarenControls.FendarenLookUpEdit()
        Me.lblBndInvType = New System.Windows.Forms.Label()
        Me.CmbBndInvType = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundType = New System.Windows.Forms.Label()
        Me.CmbFundType = New FendarenControls.FendarenLookUpEdit()
        Me.CmbFundCDSAccount = New FendarenControls.FendarenLookUpEdit()
        Me.CmbFundCustodian = New FendarenControls.FendarenLookUpEdit()
        Me.CmbFundManager = New FendarenControls.FendarenLookUpEdit()
        Me.CmbForignLiquidityCurrency = New FendarenControls.FendarenLookUpEdit()
        Me.CmbPaymentEntityFor = New FendarenControls.FendarenLookUpEdit()
        Me.CmbPaymentEntityLoc = New FendarenControls.FendarenLookUpEdit()
        Me.CmbCompanyID = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundCDSAccount = New System.Windows.Forms.Label()
        Me.LblFundCustodian = New System.Windows.Forms.Label()
        Me.LblFundManager = New System.Windows.Forms.Label()
        Me.LblForeignLiqCurrency = New System.Windows.Forms.Label()
        Me.LblForeignPaymentEntity = New System.Windows.Forms.Label()
        Me.LblLocalPaymentEntity = New System.Windows.Forms.Label()
        Me.LblCompanyId = New System.Windows.Forms.Label()
        Me.txtFundCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtFundName = New DevExpress.XtraEditors.TextEdit()
        Me.txtFundDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrefixCheck = New DevExpress.XtraEditors.LabelControl()
        Me.txtFundGLPrefix = New DevExpress.XtraEditors.TextEdit()
        Me.txtFundSortingIndex = New DevExpress.XtraEditors.TextEdit()
        Me.cmbFundCountry = New FendarenControls.FendarenLookUpEdit()
        Me.LblFundCountry = New System.Windows.Forms.Label()
        Me.CmbCurCode = New FendarenControls.FendarenLookUpEdit()
        Me.grpDeclaration = New DevExpress.XtraEditors.GroupControl()
        Me.ChkSkipLimit = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkRollEOY = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkMonitorFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkPayOtherFee = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkPayManagementFee = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkMGSCash = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkDeclareInactive = New DevExpress.XtraEditors.CheckEdit()
        Me.LblFundCurrency = New System.Windows.Forms.Label()
        Me.LblFundSortIndex = New System.Windows.Forms.Label()
        Me.LblFundGLPrefix = New System.Windows.Forms.Label()
        Me.LblFundDesc = New System.Windows.Forms.Label()
        Me.LblFundName = New System.Windows.Forms.Label()
        Me.LblFundCode = New System.Windows.Forms.Label()
        Me.PageCashParameters = New DevExpress.XtraWizard.WizardPage()
        Me.grpCashParameter = New DevExpress.XtraEditors.GroupControl()
        Me.lblCshAccVal = New System.Windows.Forms.Label()
        Me.CboCshAccVal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCshFundAutoCap = New FendarenControls.FendarenLookUpEdit()
        Me.lblPairingFundAutoCap = New System.Windows.Forms.Label()
        Me.CmbSMFIslamic = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbLimitGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbPlaceFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtMaxTenor = New DevExpress.XtraEditors.TextEdit()
        Me.txtCreditLimit = New DevExpress.XtraEditors.TextEdit()
        Me.txt31DayLimit = New DevExpress.XtraEditors.TextEdit()
        Me.txt7DayLimit = New DevExpress.XtraEditors.TextEdit()
        Me.txtPrintCashFlag = New DevExpress.XtraEditors.TextEdit()
        Me.CmbCashCPGroup = New FendarenControls.FendarenLookUpEdit()
        Me.LblMaxTenor = New System.Windows.Forms.Label()
        Me.LblCreditLimit = New System.Windows.Forms.Label()
        Me.Lbl31DayLimit = New System.Windows.Forms.Label()
        Me.Lbl7DayLimit = New System.Windows.Forms.Label()
        Me.LblPrintCashFlag = New System.Windows.Forms.Label()
        Me.LblSMFIslamic = New System.Windows.Forms.Label()
        Me.LblLimitGroup = New System.Windows.Forms.Label()
        Me.LblPlaceFlag = New System.Windows.Forms.Label()
        Me.LblCashCPGroup = New System.Windows.Forms.Label()
        Me.WelcomeWizardPage = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.PageOptional = New DevExpress.XtraWizard.WizardPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GrpCharges = New DevExpress.XtraEditors.GroupControl()
        Me.CmbCharges = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.GrpCounterParty = New DevExpress.XtraEditors.GroupControl()
        Me.txtKWSPCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtIC = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtTel = New DevExpress.XtraEditors.TextEdit()
        Me.txtWebsite = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtPostalCode = New DevExpress.XtraEditors.TextEdit()
        Me.CmbCity = New FendarenControls.FendarenLookUpEdit()
        Me.CmbState = New FendarenControls.FendarenLookUpEdit()
        Me.CmbCountry = New FendarenControls.FendarenLookUpEdit()
        Me.txtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactPerson = New DevExpress.XtraEditors.TextEdit()
        Me.LblKWSPCode = New System.Windows.Forms.Label()
        Me.LblContactPerson = New System.Windows.Forms.Label()
        Me.LblAddress = New System.Windows.Forms.Label()
        Me.LblICNumber = New System.Windows.Forms.Label()
        Me.LblCity = New System.Windows.Forms.Label()
        Me.LblFax = New System.Windows.Forms.Label()
        Me.LblPostalCode = New System.Windows.Forms.Label()
        Me.LblTel = New System.Windows.Forms.Label()
        Me.LblState = New System.Windows.Forms.Label()
        Me.LblWebsite = New System.Windows.Forms.Label()
        Me.LblCountry = New System.Windows.Forms.Label()
        Me.LblEmail = New System.Windows.Forms.Label()
        Me.GrpConfidentialInfo = New DevExpress.XtraEditors.GroupControl()
        Me.txtHiddenAddress3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHiddenAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHiddenAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHiddenName2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHiddenName1 = New DevExpress.XtraEditors.TextEdit()
        Me.LblHiddenAddress3 = New System.Windows.Forms.Label()
        Me.LblHiddenAddress2 = New System.Windows.Forms.Label()
        Me.LblHiddenAddress1 = New System.Windows.Forms.Label()
        Me.LblHiddenName2 = New System.Windows.Forms.Label()
        Me.LblHiddenName1 = New System.Windows.Forms.Label()
        Me.GrpAgent = New DevExpress.XtraEditors.GroupControl()
        Me.CmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.LblAgentCode = New System.Windows.Forms.Label()
        Me.PageFundInfo_2 = New DevExpress.XtraWizard.WizardPage()
        Me.grpFundInformation2 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.CmbBaseFund = New FendarenControls.FendarenLookUpEdit()
        Me.LblBaseFund = New System.Windows.Forms.Label()
        Me.CmbWithdrawalFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblWithdrawalFlag = New System.Windows.Forms.Label()
        Me.TxtEmail2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelEmail2 = New System.Windows.Forms.Label()
        Me.CmbBndTranMethod = New FendarenControls.FendarenLookUpEdit()
        Me.LblBndTranMethod = New System.Windows.Forms.Label()
        Me.cmbAmortMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblAmortMethod = New System.Windows.Forms.Label()
        Me.CmbExchgGnL = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelExchgGnL = New System.Windows.Forms.Label()
        Me.LblGSTExpFlag = New System.Windows.Forms.Label()
        Me.CmbGSTExpFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtRiskFactor = New DevExpress.XtraEditors.TextEdit()
        Me.lblRiskFactor = New System.Windows.Forms.Label()
        Me.cmbSkipAmortAccre = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSkipAmortAccre = New System.Windows.Forms.Label()
        Me.LblMaxPriceFall = New System.Windows.Forms.Label()
        Me.LblMaxPriceRise = New System.Windows.Forms.Label()
        Me.txtMaxPriceFall = New DevExpress.XtraEditors.TextEdit()
        Me.txtMaxPriceRise = New DevExpress.XtraEditors.TextEdit()
        Me.LblExpFlag = New System.Windows.Forms.Label()
        Me.CmbExpFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblPricingCurrency = New System.Windows.Forms.Label()
        Me.CmbPricingCur = New FendarenControls.FendarenLookUpEdit()
        Me.LblUPMultiClassType = New System.Windows.Forms.Label()
        Me.cmbUPMultiClassType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtInitOfferPeriod = New DevExpress.XtraEditors.DateEdit()
        Me.LblInitialOfferPrice = New System.Windows.Forms.Label()
        Me.LblEndInitialOffer = New System.Windows.Forms.Label()
        Me.txtInitOfferPrice = New DevExpress.XtraEditors.TextEdit()
        Me.LblUPCapSettLeg = New System.Windows.Forms.Label()
        Me.txtUPCapSettLef = New DevExpress.XtraEditors.TextEdit()
        Me.txtBondInternalLimit = New DevExpress.XtraEditors.TextEdit()
        Me.LblBndIntLimit = New System.Windows.Forms.Label()
        Me.txtIndexBenchMark = New DevExpress.XtraEditors.TextEdit()
        Me.CmbUTFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbForeignFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbSpecialValuation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblIndexBenchMarkPerc = New System.Windows.Forms.Label()
        Me.LblUTFlag = New System.Windows.Forms.Label()
        Me.LblForeignFlag = New System.Windows.Forms.Label()
        Me.LblSpecialValuation = New System.Windows.Forms.Label()
        Me.LblInactiveDate = New System.Windows.Forms.Label()
        Me.dtInactiveDate = New DevExpress.XtraEditors.DateEdit()
        Me.CmbFWDValuMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblFWDValuMethod = New System.Windows.Forms.Label()
        Me.CmbEQTProcess = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblEQTProcess = New System.Windows.Forms.Label()
        Me.CmbFundCycle = New FendarenControls.FendarenLookUpEdit()
        Me.CmbIndexBenchMark = New FendarenControls.FendarenLookUpEdit()
        Me.CmbBondProcess = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbBondMonitorFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbEquityMonitorFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtNormalFinancialYearEnd = New DevExpress.XtraEditors.DateEdit()
        Me.dtFinanceYearEnd = New DevExpress.XtraEditors.DateEdit()
        Me.LblIndexBenchMark = New System.Windows.Forms.Label()
        Me.LblBndProcess = New System.Windows.Forms.Label()
        Me.LblFundCycle = New System.Windows.Forms.Label()
        Me.LblBndMonitorFlag = New System.Windows.Forms.Label()
        Me.LblNomineeFYEnd = New System.Windows.Forms.Label()
        Me.LblEqtMonitorFlag = New System.Windows.Forms.Label()
        Me.LblFYEnd = New System.Windows.Forms.Label()
        Me.LblDEVSource = New System.Windows.Forms.Label()
        Me.CmbDEVSource = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbValuationMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblExtBankAccNo = New System.Windows.Forms.Label()
        Me.txtExternalBankAccNo = New DevExpress.XtraEditors.TextEdit()
        Me.CmbIslamicFund = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbStampDutyFlag = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtFundPaidUpCapital = New DevExpress.XtraEditors.TextEdit()
        Me.dtFinanceYearStart = New DevExpress.XtraEditors.DateEdit()
        Me.CmbFXSource = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbEQTSource = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbBNDSource = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblValuationMethod = New System.Windows.Forms.Label()
        Me.LblIslamicFund = New System.Windows.Forms.Label()
        Me.LblSDExempted = New System.Windows.Forms.Label()
        Me.LblFundPayUpCap = New System.Windows.Forms.Label()
        Me.LblFYStart = New System.Windows.Forms.Label()
        Me.LblFXSource = New System.Windows.Forms.Label()
        Me.LblEqtSource = New System.Windows.Forms.Label()
        Me.LblBndSource = New System.Windows.Forms.Label()
        Me.dvpPageFundInfo_1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpPageFundInfo_2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpPageCashParameters = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxVPageCash = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.lblCshInvType = New System.Windows.Forms.Label()
        Me.CmbCshInvType = New FendarenControls.FendarenLookUpEdit()
        CType(Me.Wizard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Wizard.SuspendLayout()
        Me.CompletionWizardPage.SuspendLayout()
        CType(Me.chkFeeSetting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFundAmla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFundGrpWiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLimitWiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVetoWiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRptAttWiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageFundInfo_1.SuspendLayout()
        CType(Me.grpFundInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFundInfo.SuspendLayout()
        Me.XtraScrollableControl2.SuspendLayout()
        CType(Me.txtPerfFeeRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPerfFeeFreq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbTrusteeFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboEOYRolloverGrace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbMirrorFund.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIncPurificationFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbManagementFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModalCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbInvType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbShadow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundStrategy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundGLPrefixMap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADINumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbADI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEqtInvType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndInvType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCDSAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCustodian.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundManager.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbForignLiquidityCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbPaymentEntityFor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbPaymentEntityLoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCompanyID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundGLPrefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundSortingIndex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCurCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDeclaration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDeclaration.SuspendLayout()
        CType(Me.ChkSkipLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkRollEOY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayOtherFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayManagementFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMGSCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDeclareInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageCashParameters.SuspendLayout()
        CType(Me.grpCashParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCashParameter.SuspendLayout()
        CType(Me.CboCshAccVal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCshFundAutoCap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbSMFIslamic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLimitGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbPlaceFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxTenor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreditLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt31DayLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt7DayLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrintCashFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCashCPGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageOptional.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.GrpCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCharges.SuspendLayout()
        CType(Me.CmbCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpCounterParty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpCounterParty.SuspendLayout()
        CType(Me.txtKWSPCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostalCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpConfidentialInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpConfidentialInfo.SuspendLayout()
        CType(Me.txtHiddenAddress3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenName2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiddenName1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrpAgent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpAgent.SuspendLayout()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageFundInfo_2.SuspendLayout()
        CType(Me.grpFundInformation2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFundInformation2.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.CmbBaseFund.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbWithdrawalFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEmail2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBndTranMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAmortMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbExchgGnL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbGSTExpFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiskFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSkipAmortAccre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxPriceFall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxPriceRise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbExpFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbPricingCur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUPMultiClassType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInitOfferPeriod.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInitOfferPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInitOfferPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUPCapSettLef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBondInternalLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIndexBenchMark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbUTFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbForeignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbSpecialValuation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInactiveDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInactiveDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFWDValuMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEQTProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFundCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIndexBenchMark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBondProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBondMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEquityMonitorFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtNormalFinancialYearEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtNormalFinancialYearEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinanceYearEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinanceYearEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDEVSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbValuationMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExternalBankAccNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbIslamicFund.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbStampDutyFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFundPaidUpCapital.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinanceYearStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinanceYearStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbFXSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEQTSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbBNDSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpPageFundInfo_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpPageFundInfo_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpPageCashParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxVPageCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCshInvType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Wizard
        '
        Me.Wizard.Controls.Add(Me.CompletionWizardPage)
        Me.Wizard.Controls.Add(Me.PageFundInfo_1)
        Me.Wizard.Controls.Add(Me.PageCashParameters)
        Me.Wizard.Controls.Add(Me.WelcomeWizardPage)
        Me.Wizard.Controls.Add(Me.PageOptional)
        Me.Wizard.Controls.Add(Me.PageFundInfo_2)
        Me.Wizard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wizard.HeaderImage = My.Resources.Resources.Fendaren_Icon_Wizard_B
        Me.Wizard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Wizard.MinimumSize = New System.Drawing.Size(117, 123)
        Me.Wizard.Name = "Wizard"
        Me.Wizard.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage, Me.PageFundInfo_1, Me.PageFundInfo_2, Me.PageCashParameters, Me.PageOptional, Me.CompletionWizardPage})
        Me.Wizard.Size = New System.Drawing.Size(808, 746)
        Me.Wizard.Text = ""
        Me.Wizard.UseAcceptButton = False
        '
        'CompletionWizardPage
        '
        Me.CompletionWizardPage.Controls.Add(Me.chkFeeSetting)
        Me.CompletionWizardPage.Controls.Add(Me.chkFundAmla)
        Me.CompletionWizardPage.Controls.Add(Me.chkFundGrpWiz)
        Me.CompletionWizardPage.Controls.Add(Me.chkLimitWiz)
        Me.CompletionWizardPage.Controls.Add(Me.chkVetoWiz)
        Me.CompletionWizardPage.Controls.Add(Me.chkRptAttWiz)
        Me.CompletionWizardPage.FinishText = "Str_FinishText"
        Me.CompletionWizardPage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CompletionWizardPage.Name = "CompletionWizardPage"
        Me.CompletionWizardPage.ProceedText = "Str_ProceedText"
        Me.CompletionWizardPage.Size = New System.Drawing.Size(583, 582)
        Me.CompletionWizardPage.Text = "CompletionWizardPage"
        '
        'chkFeeSetting
        '
        Me.chkFeeSetting.Location = New System.Drawing.Point(24, 224)
        Me.chkFeeSetting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkFeeSetting.Name = "chkFeeSetting"
        Me.chkFeeSetting.Properties.Caption = "chkFeeSetting"
        Me.chkFeeSetting.Size = New System.Drawing.Size(292, 21)
        Me.chkFeeSetting.TabIndex = 7
        '
        'chkFundAmla
        '
        Me.chkFundAmla.Location = New System.Drawing.Point(24, 193)
        Me.chkFundAmla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkFundAmla.Name = "chkFundAmla"
        Me.chkFundAmla.Properties.Caption = "chkFundAmla"
        Me.chkFundAmla.Size = New System.Drawing.Size(292, 21)
        Me.chkFundAmla.TabIndex = 6
        '
        'chkFundGrpWiz
        '
        Me.chkFundGrpWiz.Location = New System.Drawing.Point(24, 101)
        Me.chkFundGrpWiz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkFundGrpWiz.Name = "chkFundGrpWiz"
        Me.chkFundGrpWiz.Properties.Caption = "chkFundGrpWiz"
        Me.chkFundGrpWiz.Size = New System.Drawing.Size(292, 21)
        Me.chkFundGrpWiz.TabIndex = 6
        '
        'chkLimitWiz
        '
        Me.chkLimitWiz.Location = New System.Drawing.Point(24, 162)
        Me.chkLimitWiz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkLimitWiz.Name = "chkLimitWiz"
        Me.chkLimitWiz.Properties.Caption = "chkLimitWiz"
        Me.chkLimitWiz.Size = New System.Drawing.Size(292, 21)
        Me.chkLimitWiz.TabIndex = 5
        '
        'chkVetoWiz
        '
        Me.chkVetoWiz.Location = New System.Drawing.Point(24, 132)
        Me.chkVetoWiz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkVetoWiz.Name = "chkVetoWiz"
        Me.chkVetoWiz.Properties.Caption = "chkVetoWiz"
        Me.chkVetoWiz.Size = New System.Drawing.Size(292, 21)
        Me.chkVetoWiz.TabIndex = 4
        '
        'chkRptAttWiz
        '
        Me.chkRptAttWiz.Location = New System.Drawing.Point(24, 70)
        Me.chkRptAttWiz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkRptAttWiz.Name = "chkRptAttWiz"
        Me.chkRptAttWiz.Properties.Caption = "chkRptAttWiz"
        Me.chkRptAttWiz.Size = New System.Drawing.Size(292, 21)
        Me.chkRptAttWiz.TabIndex = 3
        '
        'PageFundInfo_1
        '
        Me.PageFundInfo_1.Controls.Add(Me.grpFundInfo)
        Me.PageFundInfo_1.DescriptionText = "Str_DescText"
        Me.PageFundInfo_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PageFundInfo_1.Name = "PageFundInfo_1"
        Me.PageFundInfo_1.Size = New System.Drawing.Size(768, 568)
        Me.PageFundInfo_1.Text = "PageFundInfo_1"
        '
        'grpFundInfo
        '
        Me.grpFundInfo.Controls.Add(Me.XtraScrollableControl2)
        Me.grpFundInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFundInfo.Location = New System.Drawing.Point(0, 0)
        Me.grpFundInfo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpFundInfo.Name = "grpFundInfo"
        Me.grpFundInfo.Size = New System.Drawing.Size(768, 568)
        Me.grpFundInfo.TabIndex = 63
        Me.grpFundInfo.Text = "grpFundInfo"
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Controls.Add(Me.CmbCshInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.lblCshInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.txtPerfFeeRate)
        Me.XtraScrollableControl2.Controls.Add(Me.cmbPerfFeeFreq)
        Me.XtraScrollableControl2.Controls.Add(Me.LblPerfFeeRate)
        Me.XtraScrollableControl2.Controls.Add(Me.LblPerfFeeFreq)
        Me.XtraScrollableControl2.Controls.Add(Me.LblTrusteeFee)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbTrusteeFee)
        Me.XtraScrollableControl2.Controls.Add(Me.LblEOYRolloverGrace)
        Me.XtraScrollableControl2.Controls.Add(Me.CboEOYRolloverGrace)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbMirrorFund)
        Me.XtraScrollableControl2.Controls.Add(Me.LabelMirrorFund)
        Me.XtraScrollableControl2.Controls.Add(Me.btnImpRatio)
        Me.XtraScrollableControl2.Controls.Add(Me.LblIncPurificationFlag)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbIncPurificationFlag)
        Me.XtraScrollableControl2.Controls.Add(Me.LblManagementFee)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbManagementFee)
        Me.XtraScrollableControl2.Controls.Add(Me.LblModelCode)
        Me.XtraScrollableControl2.Controls.Add(Me.txtModalCode)
        Me.XtraScrollableControl2.Controls.Add(Me.LblInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbShadow)
        Me.XtraScrollableControl2.Controls.Add(Me.LabelShadow)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbFundStrategy)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundStrategy)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundGLPrefixMap)
        Me.XtraScrollableControl2.Controls.Add(Me.txtFundGLPrefixMap)
        Me.XtraScrollableControl2.Controls.Add(Me.txtADINumber)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbADI)
        Me.XtraScrollableControl2.Controls.Add(Me.LblADINumber)
        Me.XtraScrollableControl2.Controls.Add(Me.LblADI)
        Me.XtraScrollableControl2.Controls.Add(Me.lblEqtInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbEqtInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.lblBndInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbBndInvType)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundType)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbFundType)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbFundCDSAccount)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbFundCustodian)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbFundManager)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbForignLiquidityCurrency)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbPaymentEntityFor)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbPaymentEntityLoc)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbCompanyID)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundCDSAccount)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundCustodian)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundManager)
        Me.XtraScrollableControl2.Controls.Add(Me.LblForeignLiqCurrency)
        Me.XtraScrollableControl2.Controls.Add(Me.LblForeignPaymentEntity)
        Me.XtraScrollableControl2.Controls.Add(Me.LblLocalPaymentEntity)
        Me.XtraScrollableControl2.Controls.Add(Me.LblCompanyId)
        Me.XtraScrollableControl2.Controls.Add(Me.txtFundCode)
        Me.XtraScrollableControl2.Controls.Add(Me.txtFundName)
        Me.XtraScrollableControl2.Controls.Add(Me.txtFundDescription)
        Me.XtraScrollableControl2.Controls.Add(Me.lblPrefixCheck)
        Me.XtraScrollableControl2.Controls.Add(Me.txtFundGLPrefix)
        Me.XtraScrollableControl2.Controls.Add(Me.txtFundSortingIndex)
        Me.XtraScrollableControl2.Controls.Add(Me.cmbFundCountry)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundCountry)
        Me.XtraScrollableControl2.Controls.Add(Me.CmbCurCode)
        Me.XtraScrollableControl2.Controls.Add(Me.grpDeclaration)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundCurrency)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundSortIndex)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundGLPrefix)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundDesc)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundName)
        Me.XtraScrollableControl2.Controls.Add(Me.LblFundCode)
        Me.XtraScrollableControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(2, 28)
        Me.XtraScrollableControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(764, 538)
        Me.XtraScrollableControl2.TabIndex = 1036
        '
        'txtPerfFeeRate
        '
        Me.txtPerfFeeRate.Location = New System.Drawing.Point(549, 582)
        Me.txtPerfFeeRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPerfFeeRate.Name = "txtPerfFeeRate"
        Me.txtPerfFeeRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPerfFeeRate.Properties.Appearance.Options.UseBackColor = True
        Me.txtPerfFeeRate.Properties.Mask.EditMask = "p6"
        Me.txtPerfFeeRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPerfFeeRate.Properties.MaxLength = 15
        Me.txtPerfFeeRate.Size = New System.Drawing.Size(175, 22)
        Me.txtPerfFeeRate.TabIndex = 40
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.txtPerfFeeRate, ConditionValidationRule1)
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.txtPerfFeeRate, ConditionValidationRule2)
        '
        'cmbPerfFeeFreq
        '
        Me.cmbPerfFeeFreq.Location = New System.Drawing.Point(549, 552)
        Me.cmbPerfFeeFreq.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPerfFeeFreq.Name = "cmbPerfFeeFreq"
        Me.cmbPerfFeeFreq.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPerfFeeFreq.Properties.Appearance.Options.UseBackColor = True
        Me.cmbPerfFeeFreq.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPerfFeeFreq.Properties.Items.AddRange(New Object() {"0 - Not Applicable", "1 - Once a Year", "2 - Twice a Year"})
        Me.cmbPerfFeeFreq.Size = New System.Drawing.Size(175, 22)
        Me.cmbPerfFeeFreq.TabIndex = 39
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_2.SetValidationRule(Me.cmbPerfFeeFreq, ConditionValidationRule3)
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.cmbPerfFeeFreq, ConditionValidationRule4)
        '
        'LblPerfFeeRate
        '
        Me.LblPerfFeeRate.AutoSize = True
        Me.LblPerfFeeRate.BackColor = System.Drawing.Color.Transparent
        Me.LblPerfFeeRate.Location = New System.Drawing.Point(390, 585)
        Me.LblPerfFeeRate.Name = "LblPerfFeeRate"
        Me.LblPerfFeeRate.Size = New System.Drawing.Size(98, 17)
        Me.LblPerfFeeRate.TabIndex = 1090
        Me.LblPerfFeeRate.Text = "LblPerfFeeRate"
        '
        'LblPerfFeeFreq
        '
        Me.LblPerfFeeFreq.AutoSize = True
        Me.LblPerfFeeFreq.BackColor = System.Drawing.Color.Transparent
        Me.LblPerfFeeFreq.Location = New System.Drawing.Point(390, 555)
        Me.LblPerfFeeFreq.Name = "LblPerfFeeFreq"
        Me.LblPerfFeeFreq.Size = New System.Drawing.Size(97, 17)
        Me.LblPerfFeeFreq.TabIndex = 1089
        Me.LblPerfFeeFreq.Text = "LblPerfFeeFreq"
        '
        'LblTrusteeFee
        '
        Me.LblTrusteeFee.AutoSize = True
        Me.LblTrusteeFee.BackColor = System.Drawing.Color.Transparent
        Me.LblTrusteeFee.Location = New System.Drawing.Point(390, 527)
        Me.LblTrusteeFee.Name = "LblTrusteeFee"
        Me.LblTrusteeFee.Size = New System.Drawing.Size(92, 17)
        Me.LblTrusteeFee.TabIndex = 1088
        Me.LblTrusteeFee.Text = "LblTrusteeFee"
        '
        'CmbTrusteeFee
        '
        Me.CmbTrusteeFee.Location = New System.Drawing.Point(549, 522)
        Me.CmbTrusteeFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbTrusteeFee.Name = "CmbTrusteeFee"
        Me.CmbTrusteeFee.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbTrusteeFee.Properties.Appearance.Options.UseBackColor = True
        Me.CmbTrusteeFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CmbTrusteeFee.Properties.DropDownRows = 8
        Me.CmbTrusteeFee.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbTrusteeFee.Properties.HotTrackItems = False
        Me.CmbTrusteeFee.Properties.NullText = ""
        Me.CmbTrusteeFee.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbTrusteeFee.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbTrusteeFee.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbTrusteeFee.Size = New System.Drawing.Size(175, 22)
        Me.CmbTrusteeFee.TabIndex = 38
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CmbTrusteeFee, ConditionValidationRule5)
        '
        'LblEOYRolloverGrace
        '
        Me.LblEOYRolloverGrace.AutoSize = True
        Me.LblEOYRolloverGrace.BackColor = System.Drawing.Color.Transparent
        Me.LblEOYRolloverGrace.Location = New System.Drawing.Point(14, 557)
        Me.LblEOYRolloverGrace.Name = "LblEOYRolloverGrace"
        Me.LblEOYRolloverGrace.Size = New System.Drawing.Size(135, 17)
        Me.LblEOYRolloverGrace.TabIndex = 1087
        Me.LblEOYRolloverGrace.Text = "LblEOYRolloverGrace"
        '
        'CboEOYRolloverGrace
        '
        Me.CboEOYRolloverGrace.Location = New System.Drawing.Point(185, 554)
        Me.CboEOYRolloverGrace.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CboEOYRolloverGrace.Name = "CboEOYRolloverGrace"
        Me.CboEOYRolloverGrace.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CboEOYRolloverGrace.Properties.Appearance.Options.UseBackColor = True
        Me.CboEOYRolloverGrace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboEOYRolloverGrace.Properties.Items.AddRange(New Object() {"0 Mths", "1 Mths", "2 Mths", "3 Mths", "4 Mths", "5 Mths", "6 Mths"})
        Me.CboEOYRolloverGrace.Size = New System.Drawing.Size(175, 22)
        Me.CboEOYRolloverGrace.TabIndex = 18
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpPageFundInfo_1.SetValidationRule(Me.CboEOYRolloverGrace, ConditionValidationRule6)
        '
        'CmbMirrorFund
        '
        Me.CmbMirrorFund.Location = New System.Drawing.Point(185, 524)
        Me.CmbMirrorFund.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbMirrorFund.Name = "CmbMirrorFund"
        Me.CmbMirrorFund.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
