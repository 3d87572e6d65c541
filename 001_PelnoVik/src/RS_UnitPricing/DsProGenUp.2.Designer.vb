Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("LorvoVexUnitPricingSPTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexUnitPricingSPTrnDataTable(ds.Tables("LorvoVexUnitPricingSPTrn")))
            End If
            If (Not (ds.Tables("LorvoVexUnitTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexUnitTrnDataTable(ds.Tables("LorvoVexUnitTrn")))
            End If
            If (Not (ds.Tables("sp_UPCalcTax")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UPCalcTaxDataTable(ds.Tables("sp_UPCalcTax")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectOpenStateCount")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectOpenStateCountDataTable(ds.Tables("pBoAAAUPricingTrnSelectOpenStateCount")))
            End If
            If (Not (ds.Tables("sp_GenerateCshFXGains")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateCshFXGainsDataTable(ds.Tables("sp_GenerateCshFXGains")))
            End If
            If (Not (ds.Tables("spSpecialRebateFeeCalculator")) Is Nothing) Then
                MyBase.Tables.Add(New spSpecialRebateFeeCalculatorDataTable(ds.Tables("spSpecialRebateFeeCalculator")))
            End If
            If (Not (ds.Tables("sp_RptUPricingTrnSelectByDate")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RptUPricingTrnSelectByDateDataTable(ds.Tables("sp_RptUPricingTrnSelectByDate")))
            End If
            If (Not (ds.Tables("LorvoVexUnitPricingTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexUnitPricingTrnDataTable(ds.Tables("LorvoVexUnitPricingTrn")))
            End If
            If (Not (ds.Tables("sp_UnitPriceCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UnitPriceCheckDataTable(ds.Tables("sp_UnitPriceCheck")))
            End If
            If (Not (ds.Tables("sp_BoGenerateTwrr")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoGenerateTwrrDataTable(ds.Tables("sp_BoGenerateTwrr")))
            End If
            If (Not (ds.Tables("LorvoVexInterfundRebate")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexInterfundRebateDataTable(ds.Tables("LorvoVexInterfundRebate")))
            End If
            If (Not (ds.Tables("sp_BoGenerateValGains")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoGenerateValGainsDataTable(ds.Tables("sp_BoGenerateValGains")))
            End If
            If (Not (ds.Tables("spChangeSettlementDate")) Is Nothing) Then
                MyBase.Tables.Add(New spChangeSettlementDateDataTable(ds.Tables("spChangeSettlementDate")))
            End If
            If (Not (ds.Tables("sp_UPProfitMovementCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UPProfitMovementCheckDataTable(ds.Tables("sp_UPProfitMovementCheck")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrnExt")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnExtDataTable(ds.Tables("BoAAAUPricingTrnExt")))
            End If
            If (Not (ds.Tables("spGetBaseFundInput")) Is Nothing) Then
                MyBase.Tables.Add(New spGetBaseFundInputDataTable(ds.Tables("spGetBaseFundInput")))
            End If
            If (Not (ds.Tables("BoAAAUPricingJournalCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingJournalCalsavoDataTable(ds.Tables("BoAAAUPricingJournalCalsavo")))
            End If
            If (Not (ds.Tables("GetMCRMstFundNAV")) Is Nothing) Then
                MyBase.Tables.Add(New GetMCRMstFundNAVDataTable(ds.Tables("GetMCRMstFundNAV")))
            End If
            If (Not (ds.Tables("pvLorvoVexPositionMstHstSelectIncompleteValList")) Is Nothing) Then
                MyBase.Tables.Add(New pvLorvoVexPositionMstHstSelectIncompleteValListDataTable(ds.Tables("pvLorvoVexPositionMstHstSelectIncompleteValList")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetMCRNAV")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetMCRNAVDataTable(ds.Tables("pBoAAAUPricingTrnGetMCRNAV")))
            End If
            If (Not (ds.Tables("GetTaxAllowedExpList")) Is Nothing) Then
                MyBase.Tables.Add(New GetTaxAllowedExpListDataTable(ds.Tables("GetTaxAllowedExpList")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetFundPrices")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetFundPricesDataTable(ds.Tables("pBoAAAUPricingTrnGetFundPrices")))
            End If
            If (Not (ds.Tables("pGetMultiClassFWDMstHst")) Is Nothing) Then
                MyBase.Tables.Add(New pGetMultiClassFWDMstHstDataTable(ds.Tables("pGetMultiClassFWDMstHst")))
            End If
            If (Not (ds.Tables("aaAAAUPricingFeeFormulaCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New aaAAAUPricingFeeFormulaCalsavoDataTable(ds.Tables("aaAAAUPricingFeeFormulaCalsavo")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetMCRSum")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetMCRSumDataTable(ds.Tables("pBoAAAUPricingTrnGetMCRSum")))
            End If
            If (Not (ds.Tables("pLorvoVexPositionTrnSelectUnsettleTrnByFundCode")) Is Nothing) Then
                MyBase.Tables.Add(New pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable(ds.Tables("pLorvoVexPositionTrnSelectUnsettleTrnByFundCode")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnMCRExtRoundAdj")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnMCRExtRoundAdjDataTable(ds.Tables("pBoAAAUPricingTrnMCRExtRoundAdj")))
            End If
            If (Not (ds.Tables("BoAAAUPricingSwitchTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingSwitchTrnDataTable(ds.Tables("BoAAAUPricingSwitchTrn")))
            End If
            If (Not (ds.Tables("spUPErrHandling")) Is Nothing) Then
                MyBase.Tables.Add(New spUPErrHandlingDataTable(ds.Tables("spUPErrHandling")))
            End If
            If (Not (ds.Tables("spInsUPUTPriceIntoPriceCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New spInsUPUTPriceIntoPriceCalsavoDataTable(ds.Tables("spInsUPUTPriceIntoPriceCalsavo")))
            End If
            If (Not (ds.Tables("sp_BoNAVCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoNAVCheckDataTable(ds.Tables("sp_BoNAVCheck")))
            End If
            If (Not (ds.Tables("sp_BoValuationCheck")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoValuationCheckDataTable(ds.Tables("sp_BoValuationCheck")))
            End If
            If (Not (ds.Tables("sp_CorpEvtCheck2SecurityExercise")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CorpEvtCheck2SecurityExerciseDataTable(ds.Tables("sp_CorpEvtCheck2SecurityExercise")))
            End If
            If (Not (ds.Tables("spRptPriceStandee")) Is Nothing) Then
                MyBase.Tables.Add(New spRptPriceStandeeDataTable(ds.Tables("spRptPriceStandee")))
            End If
            If (Not (ds.Tables("spUPCloseFundAddProcess")) Is Nothing) Then
                MyBase.Tables.Add(New spUPCloseFundAddProcessDataTable(ds.Tables("spUPCloseFundAddProcess")))
            End If
            If (Not (ds.Tables("BoAAAUPricingMultiClassCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingMultiClassCalsavoDataTable(ds.Tables("BoAAAUPricingMultiClassCalsavo")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrnFinal")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnFinalDataTable(ds.Tables("BoAAAUPricingInputTrnFinal")))
            End If
            If (Not (ds.Tables("spRollNAV")) Is Nothing) Then
                MyBase.Tables.Add(New spRollNAVDataTable(ds.Tables("spRollNAV")))
            End If
            If (Not (ds.Tables("spRollGains")) Is Nothing) Then
                MyBase.Tables.Add(New spRollGainsDataTable(ds.Tables("spRollGains")))
            End If
            If (Not (ds.Tables("fn_GetLstQtrDate")) Is Nothing) Then
                MyBase.Tables.Add(New fn_GetLstQtrDateDataTable(ds.Tables("fn_GetLstQtrDate")))
            End If
            If (Not (ds.Tables("spCalcUPPerfFee")) Is Nothing) Then
                MyBase.Tables.Add(New spCalcUPPerfFeeDataTable(ds.Tables("spCalcUPPerfFee")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnDataTable(ds.Tables("BoAAAUPricingInputTrn")))
            End If
            If (Not (ds.Tables("BoAAAUPricingInputTrnLimit")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingInputTrnLimitDataTable(ds.Tables("BoAAAUPricingInputTrnLimit")))
            End If
            If (Not (ds.Tables("sp_GenerateUPFee")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateUPFeeDataTable(ds.Tables("sp_GenerateUPFee")))
            End If
            If (Not (ds.Tables("sp_BoGenerateGAV")) Is Nothing) Then
                MyBase.Tables.Add(New sp_BoGenerateGAVDataTable(ds.Tables("sp_BoGenerateGAV")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectFundUPListByDate")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectFundUPListByDateDataTable(ds.Tables("pBoAAAUPricingTrnSelectFundUPListByDate")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectByCompanyByState")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectByCompanyByStateDataTable(ds.Tables("pBoAAAUPricingTrnSelectByCompanyByState")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrn")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnDataTable(ds.Tables("BoAAAUPricingTrn")))
            End If
            If (Not (ds.Tables("BoAAAUPricingTrnMCRExt")) Is Nothing) Then
                MyBase.Tables.Add(New BoAAAUPricingTrnMCRExtDataTable(ds.Tables("BoAAAUPricingTrnMCRExt")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnSelectMultiClassUP")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnSelectMultiClassUPDataTable(ds.Tables("pBoAAAUPricingTrnSelectMultiClassUP")))
            End If
            If (Not (ds.Tables("aaDORDAVIOFundIncomeDistEvent")) Is Nothing) Then
                MyBase.Tables.Add(New aaDORDAVIOFundIncomeDistEventDataTable(ds.Tables("aaDORDAVIOFundIncomeDistEvent")))
            End If
            If (Not (ds.Tables("pBoAAAUPricingTrnGetUmbrellaNAV")) Is Nothing) Then
                MyBase.Tables.Add(New pBoAAAUPricingTrnGetUmbrellaNAVDataTable(ds.Tables("pBoAAAUPricingTrnGetUmbrellaNAV")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
End Namespace
