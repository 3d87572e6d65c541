Option Strict Off
Option Explicit On

Imports System

Namespace RS_Lodgement

Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdateOvrAgentPaymentIDNFlag() As spUpdateOvrAgentPaymentIDNFlagDataTable
        Get
            Return Me.tablespUpdateOvrAgentPaymentIDNFlag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProAgyBo = CType(MyBase.Clone,DsProAgyBo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
End Namespace
