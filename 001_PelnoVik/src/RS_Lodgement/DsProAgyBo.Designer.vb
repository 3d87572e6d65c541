Option Strict Off
Option Explicit On

Namespace RS_Lodgement
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProAgyBo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Private table_AgencyClosingDateHst As _AgencyClosingDateHstDataTable
    
    Private table_AgencyProcessSequenceCalsavo As _AgencyProcessSequenceCalsavoDataTable
    
    Private tablesp_GenAgentAccountHist As sp_GenAgentAccountHistDataTable
    
    Private tablesp_GenerateAgentOverridingHst As sp_GenerateAgentOverridingHstDataTable
    
    Private tablesp_GenerateAgentTrailerHist As sp_GenerateAgentTrailerHistDataTable
    
    Private tablesp_RollAgentComm As sp_RollAgentCommDataTable
    
    Private tablespGetAgentAccountCommDetails As spGetAgentAccountCommDetailsDataTable
    
    Private tablespCalcAgentBaseComm As spCalcAgentBaseCommDataTable
    
    Private table_AgentPaymentTrn As _AgentPaymentTrnDataTable
    
    Private tableLorvoVexPaymentSettlementTrn As LorvoVexPaymentSettlementTrnDataTable
    
    Private table_AgentChargeCodeCalsavo As _AgentChargeCodeCalsavoDataTable
    
    Private tablespCalcCapitalInjSalesCharge As spCalcCapitalInjSalesChargeDataTable
    
    Private table_AgentCampaignCalsavo As _AgentCampaignCalsavoDataTable
    
    Private tablepvAgencyClosingDateHstSortDesc As pvAgencyClosingDateHstSortDescDataTable
    
    Private tablespReCalcAgentBaseCommTrn As spReCalcAgentBaseCommTrnDataTable
    
    Private table_AgentTrailerCommCalsavo As _AgentTrailerCommCalsavoDataTable
    
    Private tablesp_GenerateAgentUTFTrailerHist As sp_GenerateAgentUTFTrailerHistDataTable
    
    Private table_AgentFundHst As _AgentFundHstDataTable
    
    Private tablepGetTranAgentCode As pGetTranAgentCodeDataTable
    
    Private tablesp_ChangeAgentCode As sp_ChangeAgentCodeDataTable
    
    Private table_AgentLicenseInfoCalsavo As _AgentLicenseInfoCalsavoDataTable
    
    Private table_AgentAttributeCodeCalsavo As _AgentAttributeCodeCalsavoDataTable
    
    Private tablespGetAgentListing As spGetAgentListingDataTable
    
    Private table_AgentLendingHst As _AgentLendingHstDataTable
    
    Private tablesp_GenerateAgentLendingHst As sp_GenerateAgentLendingHstDataTable
    
    Private table_AgentTrailerHst As _AgentTrailerHstDataTable
    
    Private table_AgentAssetClassCalsavo As _AgentAssetClassCalsavoDataTable
    
    Private table_AgentOthCodeMapCalsavo As _AgentOthCodeMapCalsavoDataTable
    
    Private tablespGetAgentAssetClassByAgent As spGetAgentAssetClassByAgentDataTable
    
    Private table_AgentBaseRateChartCalsavo As _AgentBaseRateChartCalsavoDataTable
    
    Private table_AgentAttributeCalsavo As _AgentAttributeCalsavoDataTable
    
    Private tablesp_GetPaymentFileView As sp_GetPaymentFileViewDataTable
    
    Private tablesp_GetPaymentView As sp_GetPaymentViewDataTable
    
    Private tableAPI_AgentInfo As API_AgentInfoDataTable
    
    Private table_AgentLendingTaggingCalsavo As _AgentLendingTaggingCalsavoDataTable
    
    Private tableLod_Main As Lod_MainDataTable
    
    Private table_AgentComCategoryCalsavo As _AgentComCategoryCalsavoDataTable
    
    Private tableLod_Covenants As Lod_CovenantsDataTable
    
    Private tableLod_CovenantBreakdown As Lod_CovenantBreakdownDataTable
    
    Private tableLod_CovenantsAdvisorRefMapping As Lod_CovenantsAdvisorRefMappingDataTable
    
    Private tableLod_HORetentionContractCalsavo As Lod_HORetentionContractCalsavoDataTable
    
    Private table_AgentCommChartCalsavo As _AgentCommChartCalsavoDataTable
    
    Private table_AgentMasterHst As _AgentMasterHstDataTable
    
    Private table_AgentMasterSpecialCalsavo As _AgentMasterSpecialCalsavoDataTable
    
    Private tablespGetAgentAccountCommSum As spGetAgentAccountCommSumDataTable
    
    Private tableAgentTransbyCloseDate As AgentTransbyCloseDateDataTable
    
    Private tablesp_CreateAgentPair As sp_CreateAgentPairDataTable
    
    Private tablepGetAgentMasterHstView As pGetAgentMasterHstViewDataTable
    
    Private tablesp_GetAgentListing_TranDetails As sp_GetAgentListing_TranDetailsDataTable
    
    Private tablesp_GetAgentListing_TranDetails_Trailer As sp_GetAgentListing_TranDetails_TrailerDataTable
    
    Private table_AgentMiscCommTrn As _AgentMiscCommTrnDataTable
    
    Private tablesp_GetAgentListing_OverrideHistory As sp_GetAgentListing_OverrideHistoryDataTable
    
    Private tablespArchiveAgentAccountHst As spArchiveAgentAccountHstDataTable
    
    Private table_AgentUTFTrailerCommCalsavo As _AgentUTFTrailerCommCalsavoDataTable
    
    Private tablev_AgentAccountHst As v_AgentAccountHstDataTable
    
    Private tablev_AgentOverrideHistory As v_AgentOverrideHistoryDataTable
    
    Private tablev_AgentTrailerHst As v_AgentTrailerHstDataTable
    
    Private table_AgentAccountHst As _AgentAccountHstDataTable
    
    Private table_AgentAccountHstDetail As _AgentAccountHstDetailDataTable
    
    Private table_AgentOverrideHistory As _AgentOverrideHistoryDataTable
    
    Private table_AgentCalsavo As _AgentCalsavoDataTable
    
    Private tablespGetTotalAgentOutstandingPmtByCommClass As spGetTotalAgentOutstandingPmtByCommClassDataTable
    
    Private tableLod_TranUpload As Lod_TranUploadDataTable
    
    Private tablepvGetLodTranUploadPaidStatus As pvGetLodTranUploadPaidStatusDataTable
    
    Private tablepvGetAgentPaymentTrnData As pvGetAgentPaymentTrnDataDataTable
    
    Private tablespGetAgentOvrPaymentDetails As spGetAgentOvrPaymentDetailsDataTable
    
    Private tablespUpdateOvrAgentPaymentIDNFlag As spUpdateOvrAgentPaymentIDNFlagDataTable
    
    Private relationFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo As Global.System.Data.DataRelation
    
    Private relationfk_Lod_CovenantBreakdown_CovenantCode As Global.System.Data.DataRelation
    
    Private relationfk_Lod_CovenantsAdvisorRefMapping_CovenantCode As Global.System.Data.DataRelation
    
    Private relationfk_Lod_Covenants_ContractId As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("_AgencyClosingDateHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgencyClosingDateHstDataTable(ds.Tables("_AgencyClosingDateHst")))
            End If
            If (Not (ds.Tables("_AgencyProcessSequenceCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgencyProcessSequenceCalsavoDataTable(ds.Tables("_AgencyProcessSequenceCalsavo")))
            End If
            If (Not (ds.Tables("sp_GenAgentAccountHist")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenAgentAccountHistDataTable(ds.Tables("sp_GenAgentAccountHist")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentOverridingHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentOverridingHstDataTable(ds.Tables("sp_GenerateAgentOverridingHst")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentTrailerHist")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentTrailerHistDataTable(ds.Tables("sp_GenerateAgentTrailerHist")))
            End If
            If (Not (ds.Tables("sp_RollAgentComm")) Is Nothing) Then
                MyBase.Tables.Add(New sp_RollAgentCommDataTable(ds.Tables("sp_RollAgentComm")))
            End If
            If (Not (ds.Tables("spGetAgentAccountCommDetails")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentAccountCommDetailsDataTable(ds.Tables("spGetAgentAccountCommDetails")))
            End If
            If (Not (ds.Tables("spCalcAgentBaseComm")) Is Nothing) Then
                MyBase.Tables.Add(New spCalcAgentBaseCommDataTable(ds.Tables("spCalcAgentBaseComm")))
            End If
            If (Not (ds.Tables("_AgentPaymentTrn")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentPaymentTrnDataTable(ds.Tables("_AgentPaymentTrn")))
            End If
            If (Not (ds.Tables("LorvoVexPaymentSettlementTrn")) Is Nothing) Then
                MyBase.Tables.Add(New LorvoVexPaymentSettlementTrnDataTable(ds.Tables("LorvoVexPaymentSettlementTrn")))
            End If
            If (Not (ds.Tables("_AgentChargeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentChargeCodeCalsavoDataTable(ds.Tables("_AgentChargeCodeCalsavo")))
            End If
            If (Not (ds.Tables("spCalcCapitalInjSalesCharge")) Is Nothing) Then
                MyBase.Tables.Add(New spCalcCapitalInjSalesChargeDataTable(ds.Tables("spCalcCapitalInjSalesCharge")))
            End If
            If (Not (ds.Tables("_AgentCampaignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentCampaignCalsavoDataTable(ds.Tables("_AgentCampaignCalsavo")))
            End If
            If (Not (ds.Tables("pvAgencyClosingDateHstSortDesc")) Is Nothing) Then
                MyBase.Tables.Add(New pvAgencyClosingDateHstSortDescDataTable(ds.Tables("pvAgencyClosingDateHstSortDesc")))
            End If
            If (Not (ds.Tables("spReCalcAgentBaseCommTrn")) Is Nothing) Then
                MyBase.Tables.Add(New spReCalcAgentBaseCommTrnDataTable(ds.Tables("spReCalcAgentBaseCommTrn")))
            End If
            If (Not (ds.Tables("_AgentTrailerCommCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentTrailerCommCalsavoDataTable(ds.Tables("_AgentTrailerCommCalsavo")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentUTFTrailerHist")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentUTFTrailerHistDataTable(ds.Tables("sp_GenerateAgentUTFTrailerHist")))
            End If
            If (Not (ds.Tables("_AgentFundHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentFundHstDataTable(ds.Tables("_AgentFundHst")))
            End If
            If (Not (ds.Tables("pGetTranAgentCode")) Is Nothing) Then
                MyBase.Tables.Add(New pGetTranAgentCodeDataTable(ds.Tables("pGetTranAgentCode")))
            End If
            If (Not (ds.Tables("sp_ChangeAgentCode")) Is Nothing) Then
                MyBase.Tables.Add(New sp_ChangeAgentCodeDataTable(ds.Tables("sp_ChangeAgentCode")))
            End If
            If (Not (ds.Tables("_AgentLicenseInfoCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentLicenseInfoCalsavoDataTable(ds.Tables("_AgentLicenseInfoCalsavo")))
            End If
            If (Not (ds.Tables("_AgentAttributeCodeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentAttributeCodeCalsavoDataTable(ds.Tables("_AgentAttributeCodeCalsavo")))
            End If
            If (Not (ds.Tables("spGetAgentListing")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentListingDataTable(ds.Tables("spGetAgentListing")))
            End If
            If (Not (ds.Tables("_AgentLendingHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentLendingHstDataTable(ds.Tables("_AgentLendingHst")))
            End If
            If (Not (ds.Tables("sp_GenerateAgentLendingHst")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GenerateAgentLendingHstDataTable(ds.Tables("sp_GenerateAgentLendingHst")))
            End If
            If (Not (ds.Tables("_AgentTrailerHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentTrailerHstDataTable(ds.Tables("_AgentTrailerHst")))
            End If
            If (Not (ds.Tables("_AgentAssetClassCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentAssetClassCalsavoDataTable(ds.Tables("_AgentAssetClassCalsavo")))
            End If
            If (Not (ds.Tables("_AgentOthCodeMapCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentOthCodeMapCalsavoDataTable(ds.Tables("_AgentOthCodeMapCalsavo")))
            End If
            If (Not (ds.Tables("spGetAgentAssetClassByAgent")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentAssetClassByAgentDataTable(ds.Tables("spGetAgentAssetClassByAgent")))
            End If
            If (Not (ds.Tables("_AgentBaseRateChartCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentBaseRateChartCalsavoDataTable(ds.Tables("_AgentBaseRateChartCalsavo")))
            End If
            If (Not (ds.Tables("_AgentAttributeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentAttributeCalsavoDataTable(ds.Tables("_AgentAttributeCalsavo")))
            End If
            If (Not (ds.Tables("sp_GetPaymentFileView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetPaymentFileViewDataTable(ds.Tables("sp_GetPaymentFileView")))
            End If
            If (Not (ds.Tables("sp_GetPaymentView")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetPaymentViewDataTable(ds.Tables("sp_GetPaymentView")))
            End If
            If (Not (ds.Tables("API_AgentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New API_AgentInfoDataTable(ds.Tables("API_AgentInfo")))
            End If
            If (Not (ds.Tables("_AgentLendingTaggingCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentLendingTaggingCalsavoDataTable(ds.Tables("_AgentLendingTaggingCalsavo")))
            End If
            If (Not (ds.Tables("Lod_Main")) Is Nothing) Then
                MyBase.Tables.Add(New Lod_MainDataTable(ds.Tables("Lod_Main")))
            End If
            If (Not (ds.Tables("_AgentComCategoryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentComCategoryCalsavoDataTable(ds.Tables("_AgentComCategoryCalsavo")))
            End If
            If (Not (ds.Tables("Lod_Covenants")) Is Nothing) Then
                MyBase.Tables.Add(New Lod_CovenantsDataTable(ds.Tables("Lod_Covenants")))
            End If
            If (Not (ds.Tables("Lod_CovenantBreakdown")) Is Nothing) Then
                MyBase.Tables.Add(New Lod_CovenantBreakdownDataTable(ds.Tables("Lod_CovenantBreakdown")))
            End If
            If (Not (ds.Tables("Lod_CovenantsAdvisorRefMapping")) Is Nothing) Then
                MyBase.Tables.Add(New Lod_CovenantsAdvisorRefMappingDataTable(ds.Tables("Lod_CovenantsAdvisorRefMapping")))
            End If
            If (Not (ds.Tables("Lod_HORetentionContractCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New Lod_HORetentionContractCalsavoDataTable(ds.Tables("Lod_HORetentionContractCalsavo")))
            End If
            If (Not (ds.Tables("_AgentCommChartCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentCommChartCalsavoDataTable(ds.Tables("_AgentCommChartCalsavo")))
            End If
            If (Not (ds.Tables("_AgentMasterHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentMasterHstDataTable(ds.Tables("_AgentMasterHst")))
            End If
            If (Not (ds.Tables("_AgentMasterSpecialCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentMasterSpecialCalsavoDataTable(ds.Tables("_AgentMasterSpecialCalsavo")))
            End If
            If (Not (ds.Tables("spGetAgentAccountCommSum")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentAccountCommSumDataTable(ds.Tables("spGetAgentAccountCommSum")))
            End If
            If (Not (ds.Tables("AgentTransbyCloseDate")) Is Nothing) Then
                MyBase.Tables.Add(New AgentTransbyCloseDateDataTable(ds.Tables("AgentTransbyCloseDate")))
            End If
            If (Not (ds.Tables("sp_CreateAgentPair")) Is Nothing) Then
                MyBase.Tables.Add(New sp_CreateAgentPairDataTable(ds.Tables("sp_CreateAgentPair")))
            End If
            If (Not (ds.Tables("pGetAgentMasterHstView")) Is Nothing) Then
                MyBase.Tables.Add(New pGetAgentMasterHstViewDataTable(ds.Tables("pGetAgentMasterHstView")))
            End If
            If (Not (ds.Tables("sp_GetAgentListing_TranDetails")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAgentListing_TranDetailsDataTable(ds.Tables("sp_GetAgentListing_TranDetails")))
            End If
            If (Not (ds.Tables("sp_GetAgentListing_TranDetails_Trailer")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAgentListing_TranDetails_TrailerDataTable(ds.Tables("sp_GetAgentListing_TranDetails_Trailer")))
            End If
            If (Not (ds.Tables("_AgentMiscCommTrn")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentMiscCommTrnDataTable(ds.Tables("_AgentMiscCommTrn")))
            End If
            If (Not (ds.Tables("sp_GetAgentListing_OverrideHistory")) Is Nothing) Then
                MyBase.Tables.Add(New sp_GetAgentListing_OverrideHistoryDataTable(ds.Tables("sp_GetAgentListing_OverrideHistory")))
            End If
            If (Not (ds.Tables("spArchiveAgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New spArchiveAgentAccountHstDataTable(ds.Tables("spArchiveAgentAccountHst")))
            End If
            If (Not (ds.Tables("_AgentUTFTrailerCommCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentUTFTrailerCommCalsavoDataTable(ds.Tables("_AgentUTFTrailerCommCalsavo")))
            End If
            If (Not (ds.Tables("v_AgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentAccountHstDataTable(ds.Tables("v_AgentAccountHst")))
            End If
            If (Not (ds.Tables("v_AgentOverrideHistory")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentOverrideHistoryDataTable(ds.Tables("v_AgentOverrideHistory")))
            End If
            If (Not (ds.Tables("v_AgentTrailerHst")) Is Nothing) Then
                MyBase.Tables.Add(New v_AgentTrailerHstDataTable(ds.Tables("v_AgentTrailerHst")))
            End If
            If (Not (ds.Tables("_AgentAccountHst")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentAccountHstDataTable(ds.Tables("_AgentAccountHst")))
            End If
            If (Not (ds.Tables("_AgentAccountHstDetail")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentAccountHstDetailDataTable(ds.Tables("_AgentAccountHstDetail")))
            End If
            If (Not (ds.Tables("_AgentOverrideHistory")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentOverrideHistoryDataTable(ds.Tables("_AgentOverrideHistory")))
            End If
            If (Not (ds.Tables("_AgentCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New _AgentCalsavoDataTable(ds.Tables("_AgentCalsavo")))
            End If
            If (Not (ds.Tables("spGetTotalAgentOutstandingPmtByCommClass")) Is Nothing) Then
                MyBase.Tables.Add(New spGetTotalAgentOutstandingPmtByCommClassDataTable(ds.Tables("spGetTotalAgentOutstandingPmtByCommClass")))
            End If
            If (Not (ds.Tables("Lod_TranUpload")) Is Nothing) Then
                MyBase.Tables.Add(New Lod_TranUploadDataTable(ds.Tables("Lod_TranUpload")))
            End If
            If (Not (ds.Tables("pvGetLodTranUploadPaidStatus")) Is Nothing) Then
                MyBase.Tables.Add(New pvGetLodTranUploadPaidStatusDataTable(ds.Tables("pvGetLodTranUploadPaidStatus")))
            End If
            If (Not (ds.Tables("pvGetAgentPaymentTrnData")) Is Nothing) Then
                MyBase.Tables.Add(New pvGetAgentPaymentTrnDataDataTable(ds.Tables("pvGetAgentPaymentTrnData")))
            End If
            If (Not (ds.Tables("spGetAgentOvrPaymentDetails")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAgentOvrPaymentDetailsDataTable(ds.Tables("spGetAgentOvrPaymentDetails")))
            End If
            If (Not (ds.Tables("spUpdateOvrAgentPaymentIDNFlag")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateOvrAgentPaymentIDNFlagDataTable(ds.Tables("spUpdateOvrAgentPaymentIDNFlag")))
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
    Public ReadOnly Property _AgencyClosingDateHst() As _AgencyClosingDateHstDataTable
        Get
            Return Me.table_AgencyClosingDateHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _AgencyProcessSequenceCalsavo() As _AgencyProcessSequenceCalsavoDataTable
        Get
            Return Me.table_AgencyProcessSequenceCalsavo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenAgentAccountHist() As sp_GenAgentAccountHistDataTable
        Get
            Return Me.tablesp_GenAgentAccountHist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateAgentOverridingHst() As sp_GenerateAgentOverridingHstDataTable
        Get
            Return Me.tablesp_GenerateAgentOverridingHst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_GenerateAgentTrailerHist() As sp_GenerateAgentTrailerHistDataTable
        Get
            Return Me.tablesp_GenerateAgentTrailerHist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sp_RollAgentComm() As sp_RollAgentCommDataTable
        Get
            Return Me.tablesp_RollAgentComm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetAgentAccountCommDetails() As spGetAgentAccountCommDetailsDataTable
        Get
            Return Me.tablespGetAgentAccountCommDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spCalcAgentBaseComm() As spCalcAgentBaseCommDataTable
        Get
            Return Me.tablespCalcAgentBaseComm
        End Get
    End Property
    
End Class
End Namespace
