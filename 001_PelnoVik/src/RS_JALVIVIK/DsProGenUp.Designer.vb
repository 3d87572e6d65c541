Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProGenUp"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Private tableLorvoVexUnitPricingSPTrn As LorvoVexUnitPricingSPTrnDataTable
    
    Private tableLorvoVexUnitTrn As LorvoVexUnitTrnDataTable
    
    Private tablesp_UPCalcTax As sp_UPCalcTaxDataTable
    
    Private tablepBoAAAUPricingTrnSelectOpenStateCount As pBoAAAUPricingTrnSelectOpenStateCountDataTable
    
    Private tablesp_GenerateCshFXGains As sp_GenerateCshFXGainsDataTable
    
    Private tablespSpecialRebateFeeCalculator As spSpecialRebateFeeCalculatorDataTable
    
    Private tablesp_RptUPricingTrnSelectByDate As sp_RptUPricingTrnSelectByDateDataTable
    
    Private tableLorvoVexUnitPricingTrn As LorvoVexUnitPricingTrnDataTable
    
    Private tablesp_UnitPriceCheck As sp_UnitPriceCheckDataTable
    
    Private tablesp_BoGenerateTwrr As sp_BoGenerateTwrrDataTable
    
    Private tableLorvoVexInterfundRebate As LorvoVexInterfundRebateDataTable
    
    Private tablesp_BoGenerateValGains As sp_BoGenerateValGainsDataTable
    
    Private tablespChangeSettlementDate As spChangeSettlementDateDataTable
    
    Private tablesp_UPProfitMovementCheck As sp_UPProfitMovementCheckDataTable
    
    Private tableBoAAAUPricingTrnExt As BoAAAUPricingTrnExtDataTable
    
    Private tablespGetBaseFundInput As spGetBaseFundInputDataTable
    
    Private tableBoAAAUPricingJournalCalsavo As BoAAAUPricingJournalCalsavoDataTable
    
    Private tableGetMCRMstFundNAV As GetMCRMstFundNAVDataTable
    
    Private tablepvLorvoVexPositionMstHstSelectIncompleteValList As pvLorvoVexPositionMstHstSelectIncompleteValListDataTable
    
    Private tablepBoAAAUPricingTrnGetMCRNAV As pBoAAAUPricingTrnGetMCRNAVDataTable
    
    Private tableGetTaxAllowedExpList As GetTaxAllowedExpListDataTable
    
    Private tablepBoAAAUPricingTrnGetFundPrices As pBoAAAUPricingTrnGetFundPricesDataTable
    
    Private tablepGetMultiClassFWDMstHst As pGetMultiClassFWDMstHstDataTable
    
    Private tableaaAAAUPricingFeeFormulaCalsavo As aaAAAUPricingFeeFormulaCalsavoDataTable
    
    Private tablepBoAAAUPricingTrnGetMCRSum As pBoAAAUPricingTrnGetMCRSumDataTable
    
    Private tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
    
    Private tablepBoAAAUPricingTrnMCRExtRoundAdj As pBoAAAUPricingTrnMCRExtRoundAdjDataTable
    
    Private tableBoAAAUPricingSwitchTrn As BoAAAUPricingSwitchTrnDataTable
    
    Private tablespUPErrHandling As spUPErrHandlingDataTable
    
    Private tablespInsUPUTPriceIntoPriceCalsavo As spInsUPUTPriceIntoPriceCalsavoDataTable
    
    Private tablesp_BoNAVCheck As sp_BoNAVCheckDataTable
    
    Private tablesp_BoValuationCheck As sp_BoValuationCheckDataTable
    
    Private tablesp_CorpEvtCheck2SecurityExercise As sp_CorpEvtCheck2SecurityExerciseDataTable
    
    Private tablespRptPriceStandee As spRptPriceStandeeDataTable
    
    Private tablespUPCloseFundAddProcess As spUPCloseFundAddProcessDataTable
    
    Private tableBoAAAUPricingMultiClassCalsavo As BoAAAUPricingMultiClassCalsavoDataTable
    
    Private tableBoAAAUPricingInputTrnFinal As BoAAAUPricingInputTrnFinalDataTable
    
    Private tablespRollNAV As spRollNAVDataTable
    
    Private tablespRollGains As spRollGainsDataTable
    
    Private tablefn_GetLstQtrDate As fn_GetLstQtrDateDataTable
    
    Private tablespCalcUPPerfFee As spCalcUPPerfFeeDataTable
    
    Private tableBoAAAUPricingInputTrn As BoAAAUPricingInputTrnDataTable
    
    Private tableBoAAAUPricingInputTrnLimit As BoAAAUPricingInputTrnLimitDataTable
    
    Private tablesp_GenerateUPFee As sp_GenerateUPFeeDataTable
    
    Private tablesp_BoGenerateGAV As sp_BoGenerateGAVDataTable
    
    Private tablepBoAAAUPricingTrnSelectFundUPListByDate As pBoAAAUPricingTrnSelectFundUPListByDateDataTable
    
    Private tablepBoAAAUPricingTrnSelectByCompanyByState As pBoAAAUPricingTrnSelectByCompanyByStateDataTable
    
    Private tableBoAAAUPricingTrn As BoAAAUPricingTrnDataTable
    
    Private tableBoAAAUPricingTrnMCRExt As BoAAAUPricingTrnMCRExtDataTable
    
    Private tablepBoAAAUPricingTrnSelectMultiClassUP As pBoAAAUPricingTrnSelectMultiClassUPDataTable
    
    Private tableaaDORDAVIOFundIncomeDistEvent As aaDORDAVIOFundIncomeDistEventDataTable
    
    Private tablepBoAAAUPricingTrnGetUmbrellaNAV As pBoAAAUPricingTrnGetUmbrellaNAVDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexUnitPricingSPTrn() As LorvoVexUnitPricingSPTrnDataTable
        Get
            Return Me.tableLorvoVexUnitPricingSPTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexUnitTrn() As LorvoVexUnitTrnDataTable
        Get
            Return Me.tableLorvoVexUnitTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UPCalcTax() As sp_UPCalcTaxDataTable
        Get
            Return Me.tablesp_UPCalcTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pBoAAAUPricingTrnSelectOpenStateCount() As pBoAAAUPricingTrnSelectOpenStateCountDataTable
        Get
            Return Me.tablepBoAAAUPricingTrnSelectOpenStateCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateCshFXGains() As sp_GenerateCshFXGainsDataTable
        Get
            Return Me.tablesp_GenerateCshFXGains
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spSpecialRebateFeeCalculator() As spSpecialRebateFeeCalculatorDataTable
        Get
            Return Me.tablespSpecialRebateFeeCalculator
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_RptUPricingTrnSelectByDate() As sp_RptUPricingTrnSelectByDateDataTable
        Get
            Return Me.tablesp_RptUPricingTrnSelectByDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexUnitPricingTrn() As LorvoVexUnitPricingTrnDataTable
        Get
            Return Me.tableLorvoVexUnitPricingTrn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UnitPriceCheck() As sp_UnitPriceCheckDataTable
        Get
            Return Me.tablesp_UnitPriceCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BoGenerateTwrr() As sp_BoGenerateTwrrDataTable
        Get
            Return Me.tablesp_BoGenerateTwrr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LorvoVexInterfundRebate() As LorvoVexInterfundRebateDataTable
        Get
            Return Me.tableLorvoVexInterfundRebate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_BoGenerateValGains() As sp_BoGenerateValGainsDataTable
        Get
            Return Me.tablesp_BoGenerateValGains
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spChangeSettlementDate() As spChangeSettlementDateDataTable
        Get
            Return Me.tablespChangeSettlementDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_UPProfitMovementCheck() As sp_UPProfitMovementCheckDataTable
        Get
            Return Me.tablesp_UPProfitMovementCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BoAAAUPricingTrnExt() As BoAAAUPricingTrnExtDataTable
        Get
            Return Me.tableBoAAAUPricingTrnExt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetBaseFundInput() As spGetBaseFundInputDataTable
        Get
            Return Me.tablespGetBaseFundInput
        End Get
    End Property
    
End Class
End Namespace
