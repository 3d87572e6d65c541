Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLorvoVexUnitPricingSPTrn = CType(MyBase.Tables("LorvoVexUnitPricingSPTrn"),LorvoVexUnitPricingSPTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexUnitPricingSPTrn) Is Nothing) Then
                Me.tableLorvoVexUnitPricingSPTrn.InitVars
            End If
        End If
        Me.tableLorvoVexUnitTrn = CType(MyBase.Tables("LorvoVexUnitTrn"),LorvoVexUnitTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexUnitTrn) Is Nothing) Then
                Me.tableLorvoVexUnitTrn.InitVars
            End If
        End If
        Me.tablesp_UPCalcTax = CType(MyBase.Tables("sp_UPCalcTax"),sp_UPCalcTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UPCalcTax) Is Nothing) Then
                Me.tablesp_UPCalcTax.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectOpenStateCount = CType(MyBase.Tables("pBoAAAUPricingTrnSelectOpenStateCount"),pBoAAAUPricingTrnSelectOpenStateCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectOpenStateCount) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectOpenStateCount.InitVars
            End If
        End If
        Me.tablesp_GenerateCshFXGains = CType(MyBase.Tables("sp_GenerateCshFXGains"),sp_GenerateCshFXGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateCshFXGains) Is Nothing) Then
                Me.tablesp_GenerateCshFXGains.InitVars
            End If
        End If
        Me.tablespSpecialRebateFeeCalculator = CType(MyBase.Tables("spSpecialRebateFeeCalculator"),spSpecialRebateFeeCalculatorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespSpecialRebateFeeCalculator) Is Nothing) Then
                Me.tablespSpecialRebateFeeCalculator.InitVars
            End If
        End If
        Me.tablesp_RptUPricingTrnSelectByDate = CType(MyBase.Tables("sp_RptUPricingTrnSelectByDate"),sp_RptUPricingTrnSelectByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RptUPricingTrnSelectByDate) Is Nothing) Then
                Me.tablesp_RptUPricingTrnSelectByDate.InitVars
            End If
        End If
        Me.tableLorvoVexUnitPricingTrn = CType(MyBase.Tables("LorvoVexUnitPricingTrn"),LorvoVexUnitPricingTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexUnitPricingTrn) Is Nothing) Then
                Me.tableLorvoVexUnitPricingTrn.InitVars
            End If
        End If
        Me.tablesp_UnitPriceCheck = CType(MyBase.Tables("sp_UnitPriceCheck"),sp_UnitPriceCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UnitPriceCheck) Is Nothing) Then
                Me.tablesp_UnitPriceCheck.InitVars
            End If
        End If
        Me.tablesp_BoGenerateTwrr = CType(MyBase.Tables("sp_BoGenerateTwrr"),sp_BoGenerateTwrrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoGenerateTwrr) Is Nothing) Then
                Me.tablesp_BoGenerateTwrr.InitVars
            End If
        End If
        Me.tableLorvoVexInterfundRebate = CType(MyBase.Tables("LorvoVexInterfundRebate"),LorvoVexInterfundRebateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLorvoVexInterfundRebate) Is Nothing) Then
                Me.tableLorvoVexInterfundRebate.InitVars
            End If
        End If
        Me.tablesp_BoGenerateValGains = CType(MyBase.Tables("sp_BoGenerateValGains"),sp_BoGenerateValGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoGenerateValGains) Is Nothing) Then
                Me.tablesp_BoGenerateValGains.InitVars
            End If
        End If
        Me.tablespChangeSettlementDate = CType(MyBase.Tables("spChangeSettlementDate"),spChangeSettlementDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespChangeSettlementDate) Is Nothing) Then
                Me.tablespChangeSettlementDate.InitVars
            End If
        End If
        Me.tablesp_UPProfitMovementCheck = CType(MyBase.Tables("sp_UPProfitMovementCheck"),sp_UPProfitMovementCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UPProfitMovementCheck) Is Nothing) Then
                Me.tablesp_UPProfitMovementCheck.InitVars
            End If
        End If
        Me.tableBoAAAUPricingTrnExt = CType(MyBase.Tables("BoAAAUPricingTrnExt"),BoAAAUPricingTrnExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingTrnExt) Is Nothing) Then
                Me.tableBoAAAUPricingTrnExt.InitVars
            End If
        End If
        Me.tablespGetBaseFundInput = CType(MyBase.Tables("spGetBaseFundInput"),spGetBaseFundInputDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetBaseFundInput) Is Nothing) Then
                Me.tablespGetBaseFundInput.InitVars
            End If
        End If
        Me.tableBoAAAUPricingJournalCalsavo = CType(MyBase.Tables("BoAAAUPricingJournalCalsavo"),BoAAAUPricingJournalCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingJournalCalsavo) Is Nothing) Then
                Me.tableBoAAAUPricingJournalCalsavo.InitVars
            End If
        End If
        Me.tableGetMCRMstFundNAV = CType(MyBase.Tables("GetMCRMstFundNAV"),GetMCRMstFundNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetMCRMstFundNAV) Is Nothing) Then
                Me.tableGetMCRMstFundNAV.InitVars
            End If
        End If
        Me.tablepvLorvoVexPositionMstHstSelectIncompleteValList = CType(MyBase.Tables("pvLorvoVexPositionMstHstSelectIncompleteValList"),pvLorvoVexPositionMstHstSelectIncompleteValListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvLorvoVexPositionMstHstSelectIncompleteValList) Is Nothing) Then
                Me.tablepvLorvoVexPositionMstHstSelectIncompleteValList.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetMCRNAV = CType(MyBase.Tables("pBoAAAUPricingTrnGetMCRNAV"),pBoAAAUPricingTrnGetMCRNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetMCRNAV) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetMCRNAV.InitVars
            End If
        End If
        Me.tableGetTaxAllowedExpList = CType(MyBase.Tables("GetTaxAllowedExpList"),GetTaxAllowedExpListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTaxAllowedExpList) Is Nothing) Then
                Me.tableGetTaxAllowedExpList.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetFundPrices = CType(MyBase.Tables("pBoAAAUPricingTrnGetFundPrices"),pBoAAAUPricingTrnGetFundPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetFundPrices) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetFundPrices.InitVars
            End If
        End If
        Me.tablepGetMultiClassFWDMstHst = CType(MyBase.Tables("pGetMultiClassFWDMstHst"),pGetMultiClassFWDMstHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetMultiClassFWDMstHst) Is Nothing) Then
                Me.tablepGetMultiClassFWDMstHst.InitVars
            End If
        End If
        Me.tableaaAAAUPricingFeeFormulaCalsavo = CType(MyBase.Tables("aaAAAUPricingFeeFormulaCalsavo"),aaAAAUPricingFeeFormulaCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaAAAUPricingFeeFormulaCalsavo) Is Nothing) Then
                Me.tableaaAAAUPricingFeeFormulaCalsavo.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetMCRSum = CType(MyBase.Tables("pBoAAAUPricingTrnGetMCRSum"),pBoAAAUPricingTrnGetMCRSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetMCRSum) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetMCRSum.InitVars
            End If
        End If
        Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode = CType(MyBase.Tables("pLorvoVexPositionTrnSelectUnsettleTrnByFundCode"),pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode) Is Nothing) Then
                Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnMCRExtRoundAdj = CType(MyBase.Tables("pBoAAAUPricingTrnMCRExtRoundAdj"),pBoAAAUPricingTrnMCRExtRoundAdjDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnMCRExtRoundAdj) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnMCRExtRoundAdj.InitVars
            End If
        End If
        Me.tableBoAAAUPricingSwitchTrn = CType(MyBase.Tables("BoAAAUPricingSwitchTrn"),BoAAAUPricingSwitchTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingSwitchTrn) Is Nothing) Then
                Me.tableBoAAAUPricingSwitchTrn.InitVars
            End If
        End If
        Me.tablespUPErrHandling = CType(MyBase.Tables("spUPErrHandling"),spUPErrHandlingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUPErrHandling) Is Nothing) Then
                Me.tablespUPErrHandling.InitVars
            End If
        End If
        Me.tablespInsUPUTPriceIntoPriceCalsavo = CType(MyBase.Tables("spInsUPUTPriceIntoPriceCalsavo"),spInsUPUTPriceIntoPriceCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespInsUPUTPriceIntoPriceCalsavo) Is Nothing) Then
                Me.tablespInsUPUTPriceIntoPriceCalsavo.InitVars
            End If
        End If
        Me.tablesp_BoNAVCheck = CType(MyBase.Tables("sp_BoNAVCheck"),sp_BoNAVCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoNAVCheck) Is Nothing) Then
                Me.tablesp_BoNAVCheck.InitVars
            End If
        End If
        Me.tablesp_BoValuationCheck = CType(MyBase.Tables("sp_BoValuationCheck"),sp_BoValuationCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoValuationCheck) Is Nothing) Then
                Me.tablesp_BoValuationCheck.InitVars
            End If
        End If
        Me.tablesp_CorpEvtCheck2SecurityExercise = CType(MyBase.Tables("sp_CorpEvtCheck2SecurityExercise"),sp_CorpEvtCheck2SecurityExerciseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_CorpEvtCheck2SecurityExercise) Is Nothing) Then
                Me.tablesp_CorpEvtCheck2SecurityExercise.InitVars
            End If
        End If
        Me.tablespRptPriceStandee = CType(MyBase.Tables("spRptPriceStandee"),spRptPriceStandeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRptPriceStandee) Is Nothing) Then
                Me.tablespRptPriceStandee.InitVars
            End If
        End If
        Me.tablespUPCloseFundAddProcess = CType(MyBase.Tables("spUPCloseFundAddProcess"),spUPCloseFundAddProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUPCloseFundAddProcess) Is Nothing) Then
                Me.tablespUPCloseFundAddProcess.InitVars
            End If
        End If
        Me.tableBoAAAUPricingMultiClassCalsavo = CType(MyBase.Tables("BoAAAUPricingMultiClassCalsavo"),BoAAAUPricingMultiClassCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingMultiClassCalsavo) Is Nothing) Then
                Me.tableBoAAAUPricingMultiClassCalsavo.InitVars
            End If
        End If
        Me.tableBoAAAUPricingInputTrnFinal = CType(MyBase.Tables("BoAAAUPricingInputTrnFinal"),BoAAAUPricingInputTrnFinalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingInputTrnFinal) Is Nothing) Then
                Me.tableBoAAAUPricingInputTrnFinal.InitVars
            End If
        End If
        Me.tablespRollNAV = CType(MyBase.Tables("spRollNAV"),spRollNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollNAV) Is Nothing) Then
                Me.tablespRollNAV.InitVars
            End If
        End If
        Me.tablespRollGains = CType(MyBase.Tables("spRollGains"),spRollGainsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespRollGains) Is Nothing) Then
                Me.tablespRollGains.InitVars
            End If
        End If
        Me.tablefn_GetLstQtrDate = CType(MyBase.Tables("fn_GetLstQtrDate"),fn_GetLstQtrDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefn_GetLstQtrDate) Is Nothing) Then
                Me.tablefn_GetLstQtrDate.InitVars
            End If
        End If
        Me.tablespCalcUPPerfFee = CType(MyBase.Tables("spCalcUPPerfFee"),spCalcUPPerfFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespCalcUPPerfFee) Is Nothing) Then
                Me.tablespCalcUPPerfFee.InitVars
            End If
        End If
        Me.tableBoAAAUPricingInputTrn = CType(MyBase.Tables("BoAAAUPricingInputTrn"),BoAAAUPricingInputTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingInputTrn) Is Nothing) Then
                Me.tableBoAAAUPricingInputTrn.InitVars
            End If
        End If
        Me.tableBoAAAUPricingInputTrnLimit = CType(MyBase.Tables("BoAAAUPricingInputTrnLimit"),BoAAAUPricingInputTrnLimitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingInputTrnLimit) Is Nothing) Then
                Me.tableBoAAAUPricingInputTrnLimit.InitVars
            End If
        End If
        Me.tablesp_GenerateUPFee = CType(MyBase.Tables("sp_GenerateUPFee"),sp_GenerateUPFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GenerateUPFee) Is Nothing) Then
                Me.tablesp_GenerateUPFee.InitVars
            End If
        End If
        Me.tablesp_BoGenerateGAV = CType(MyBase.Tables("sp_BoGenerateGAV"),sp_BoGenerateGAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_BoGenerateGAV) Is Nothing) Then
                Me.tablesp_BoGenerateGAV.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectFundUPListByDate = CType(MyBase.Tables("pBoAAAUPricingTrnSelectFundUPListByDate"),pBoAAAUPricingTrnSelectFundUPListByDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectFundUPListByDate) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectFundUPListByDate.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectByCompanyByState = CType(MyBase.Tables("pBoAAAUPricingTrnSelectByCompanyByState"),pBoAAAUPricingTrnSelectByCompanyByStateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectByCompanyByState) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectByCompanyByState.InitVars
            End If
        End If
        Me.tableBoAAAUPricingTrn = CType(MyBase.Tables("BoAAAUPricingTrn"),BoAAAUPricingTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingTrn) Is Nothing) Then
                Me.tableBoAAAUPricingTrn.InitVars
            End If
        End If
        Me.tableBoAAAUPricingTrnMCRExt = CType(MyBase.Tables("BoAAAUPricingTrnMCRExt"),BoAAAUPricingTrnMCRExtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBoAAAUPricingTrnMCRExt) Is Nothing) Then
                Me.tableBoAAAUPricingTrnMCRExt.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnSelectMultiClassUP = CType(MyBase.Tables("pBoAAAUPricingTrnSelectMultiClassUP"),pBoAAAUPricingTrnSelectMultiClassUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnSelectMultiClassUP) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnSelectMultiClassUP.InitVars
            End If
        End If
        Me.tableaaDORDAVIOFundIncomeDistEvent = CType(MyBase.Tables("aaDORDAVIOFundIncomeDistEvent"),aaDORDAVIOFundIncomeDistEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaaDORDAVIOFundIncomeDistEvent) Is Nothing) Then
                Me.tableaaDORDAVIOFundIncomeDistEvent.InitVars
            End If
        End If
        Me.tablepBoAAAUPricingTrnGetUmbrellaNAV = CType(MyBase.Tables("pBoAAAUPricingTrnGetUmbrellaNAV"),pBoAAAUPricingTrnGetUmbrellaNAVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepBoAAAUPricingTrnGetUmbrellaNAV) Is Nothing) Then
                Me.tablepBoAAAUPricingTrnGetUmbrellaNAV.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProGenUp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProGenUp.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLorvoVexUnitPricingSPTrn = New LorvoVexUnitPricingSPTrnDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexUnitPricingSPTrn)
        Me.tableLorvoVexUnitTrn = New LorvoVexUnitTrnDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexUnitTrn)
        Me.tablesp_UPCalcTax = New sp_UPCalcTaxDataTable()
        MyBase.Tables.Add(Me.tablesp_UPCalcTax)
        Me.tablepBoAAAUPricingTrnSelectOpenStateCount = New pBoAAAUPricingTrnSelectOpenStateCountDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnSelectOpenStateCount)
        Me.tablesp_GenerateCshFXGains = New sp_GenerateCshFXGainsDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateCshFXGains)
        Me.tablespSpecialRebateFeeCalculator = New spSpecialRebateFeeCalculatorDataTable()
        MyBase.Tables.Add(Me.tablespSpecialRebateFeeCalculator)
        Me.tablesp_RptUPricingTrnSelectByDate = New sp_RptUPricingTrnSelectByDateDataTable()
        MyBase.Tables.Add(Me.tablesp_RptUPricingTrnSelectByDate)
        Me.tableLorvoVexUnitPricingTrn = New LorvoVexUnitPricingTrnDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexUnitPricingTrn)
        Me.tablesp_UnitPriceCheck = New sp_UnitPriceCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_UnitPriceCheck)
        Me.tablesp_BoGenerateTwrr = New sp_BoGenerateTwrrDataTable()
        MyBase.Tables.Add(Me.tablesp_BoGenerateTwrr)
        Me.tableLorvoVexInterfundRebate = New LorvoVexInterfundRebateDataTable()
        MyBase.Tables.Add(Me.tableLorvoVexInterfundRebate)
        Me.tablesp_BoGenerateValGains = New sp_BoGenerateValGainsDataTable()
        MyBase.Tables.Add(Me.tablesp_BoGenerateValGains)
        Me.tablespChangeSettlementDate = New spChangeSettlementDateDataTable()
        MyBase.Tables.Add(Me.tablespChangeSettlementDate)
        Me.tablesp_UPProfitMovementCheck = New sp_UPProfitMovementCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_UPProfitMovementCheck)
        Me.tableBoAAAUPricingTrnExt = New BoAAAUPricingTrnExtDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingTrnExt)
        Me.tablespGetBaseFundInput = New spGetBaseFundInputDataTable()
        MyBase.Tables.Add(Me.tablespGetBaseFundInput)
        Me.tableBoAAAUPricingJournalCalsavo = New BoAAAUPricingJournalCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingJournalCalsavo)
        Me.tableGetMCRMstFundNAV = New GetMCRMstFundNAVDataTable()
        MyBase.Tables.Add(Me.tableGetMCRMstFundNAV)
        Me.tablepvLorvoVexPositionMstHstSelectIncompleteValList = New pvLorvoVexPositionMstHstSelectIncompleteValListDataTable()
        MyBase.Tables.Add(Me.tablepvLorvoVexPositionMstHstSelectIncompleteValList)
        Me.tablepBoAAAUPricingTrnGetMCRNAV = New pBoAAAUPricingTrnGetMCRNAVDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnGetMCRNAV)
        Me.tableGetTaxAllowedExpList = New GetTaxAllowedExpListDataTable()
        MyBase.Tables.Add(Me.tableGetTaxAllowedExpList)
        Me.tablepBoAAAUPricingTrnGetFundPrices = New pBoAAAUPricingTrnGetFundPricesDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnGetFundPrices)
        Me.tablepGetMultiClassFWDMstHst = New pGetMultiClassFWDMstHstDataTable()
        MyBase.Tables.Add(Me.tablepGetMultiClassFWDMstHst)
        Me.tableaaAAAUPricingFeeFormulaCalsavo = New aaAAAUPricingFeeFormulaCalsavoDataTable()
        MyBase.Tables.Add(Me.tableaaAAAUPricingFeeFormulaCalsavo)
        Me.tablepBoAAAUPricingTrnGetMCRSum = New pBoAAAUPricingTrnGetMCRSumDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnGetMCRSum)
        Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode = New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable()
        MyBase.Tables.Add(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode)
        Me.tablepBoAAAUPricingTrnMCRExtRoundAdj = New pBoAAAUPricingTrnMCRExtRoundAdjDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnMCRExtRoundAdj)
        Me.tableBoAAAUPricingSwitchTrn = New BoAAAUPricingSwitchTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingSwitchTrn)
        Me.tablespUPErrHandling = New spUPErrHandlingDataTable()
        MyBase.Tables.Add(Me.tablespUPErrHandling)
        Me.tablespInsUPUTPriceIntoPriceCalsavo = New spInsUPUTPriceIntoPriceCalsavoDataTable()
        MyBase.Tables.Add(Me.tablespInsUPUTPriceIntoPriceCalsavo)
        Me.tablesp_BoNAVCheck = New sp_BoNAVCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_BoNAVCheck)
        Me.tablesp_BoValuationCheck = New sp_BoValuationCheckDataTable()
        MyBase.Tables.Add(Me.tablesp_BoValuationCheck)
        Me.tablesp_CorpEvtCheck2SecurityExercise = New sp_CorpEvtCheck2SecurityExerciseDataTable()
        MyBase.Tables.Add(Me.tablesp_CorpEvtCheck2SecurityExercise)
        Me.tablespRptPriceStandee = New spRptPriceStandeeDataTable()
        MyBase.Tables.Add(Me.tablespRptPriceStandee)
        Me.tablespUPCloseFundAddProcess = New spUPCloseFundAddProcessDataTable()
        MyBase.Tables.Add(Me.tablespUPCloseFundAddProcess)
        Me.tableBoAAAUPricingMultiClassCalsavo = New BoAAAUPricingMultiClassCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingMultiClassCalsavo)
        Me.tableBoAAAUPricingInputTrnFinal = New BoAAAUPricingInputTrnFinalDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrnFinal)
        Me.tablespRollNAV = New spRollNAVDataTable()
        MyBase.Tables.Add(Me.tablespRollNAV)
        Me.tablespRollGains = New spRollGainsDataTable()
        MyBase.Tables.Add(Me.tablespRollGains)
        Me.tablefn_GetLstQtrDate = New fn_GetLstQtrDateDataTable()
        MyBase.Tables.Add(Me.tablefn_GetLstQtrDate)
        Me.tablespCalcUPPerfFee = New spCalcUPPerfFeeDataTable()
        MyBase.Tables.Add(Me.tablespCalcUPPerfFee)
        Me.tableBoAAAUPricingInputTrn = New BoAAAUPricingInputTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrn)
        Me.tableBoAAAUPricingInputTrnLimit = New BoAAAUPricingInputTrnLimitDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingInputTrnLimit)
        Me.tablesp_GenerateUPFee = New sp_GenerateUPFeeDataTable()
        MyBase.Tables.Add(Me.tablesp_GenerateUPFee)
        Me.tablesp_BoGenerateGAV = New sp_BoGenerateGAVDataTable()
        MyBase.Tables.Add(Me.tablesp_BoGenerateGAV)
        Me.tablepBoAAAUPricingTrnSelectFundUPListByDate = New pBoAAAUPricingTrnSelectFundUPListByDateDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnSelectFundUPListByDate)
        Me.tablepBoAAAUPricingTrnSelectByCompanyByState = New pBoAAAUPricingTrnSelectByCompanyByStateDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnSelectByCompanyByState)
        Me.tableBoAAAUPricingTrn = New BoAAAUPricingTrnDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingTrn)
        Me.tableBoAAAUPricingTrnMCRExt = New BoAAAUPricingTrnMCRExtDataTable()
        MyBase.Tables.Add(Me.tableBoAAAUPricingTrnMCRExt)
        Me.tablepBoAAAUPricingTrnSelectMultiClassUP = New pBoAAAUPricingTrnSelectMultiClassUPDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnSelectMultiClassUP)
        Me.tableaaDORDAVIOFundIncomeDistEvent = New aaDORDAVIOFundIncomeDistEventDataTable()
        MyBase.Tables.Add(Me.tableaaDORDAVIOFundIncomeDistEvent)
        Me.tablepBoAAAUPricingTrnGetUmbrellaNAV = New pBoAAAUPricingTrnGetUmbrellaNAVDataTable()
        MyBase.Tables.Add(Me.tablepBoAAAUPricingTrnGetUmbrellaNAV)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexUnitPricingSPTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexUnitTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_UPCalcTax() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepBoAAAUPricingTrnSelectOpenStateCount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_GenerateCshFXGains() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespSpecialRebateFeeCalculator() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_RptUPricingTrnSelectByDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLorvoVexUnitPricingTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_UnitPriceCheck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesp_BoGenerateTwrr() As Boolean
        Return false
    End Function
    
End Class
End Namespace
