' Points every strongly typed table field and relation field of the typed DataSet at the objects
' now held in the base Tables and Relations collections, finding each one by its exact name
' string. Each table is handled the same way: the field is set first, then the table's own
' InitVars runs, but only when initTable is True and the lookup found a table. All table fields
' are set before the four relation fields, and the relation fields are set whatever initTable is.
' Any name missing from the collections leaves its field as Nothing, and nothing here reports
' that. Option Strict Off allows implicit narrowing and late binding in this file, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        ''' <summary>
        ''' The attributes make the debugger step over this method and mark it as typed DataSet
        ''' generator code. Passing initTable as False still sets every table and relation field
        ''' again, so older references are always replaced. It only skips the per-table InitVars
        ''' calls. Passing True also lets each table that was found run its own InitVars once its
        ''' field is set.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The field name is "table" plus the exact lookup key: "_AgencyClosingDateHst" gives
            ' table_AgencyClosingDateHst, and its type is the key plus "DataTable". A missing name
            ' gives Nothing, and CType passes Nothing through without error. If a table with this
            ' name exists but is not a _AgencyClosingDateHstDataTable, for example a plain
            ' DataTable added under the same name, CType throws InvalidCastException and the
            ' method stops here.
            Me.table_AgencyClosingDateHst = CType(MyBase.Tables("_AgencyClosingDateHst"),_AgencyClosingDateHstDataTable)
            ' This flag is tested again in every block, not once for the whole method. That is why
            ' each field assignment above it runs unconditionally and only the InitVars call
            ' depends on the flag.
            If (initTable = true) Then
                ' In Visual Basic, Is binds more tightly than Not, so this reads as Not ((field)
                ' Is Nothing): go on only when the lookup found a table. Without this test, a
                ' table missing from the collection would turn the next call into a
                ' NullReferenceException.
                If (Not (Me.table_AgencyClosingDateHst) Is Nothing) Then
                    Me.table_AgencyClosingDateHst.InitVars
                End If
            End If
            ' The blocks do not depend on each other. A table missing here leaves only this field
            ' as Nothing, and the later blocks still run. An InvalidCastException in any block
            ' stops the method at once, so fields after that point keep their earlier values, and
            ' the relation fields at the end are not set either.
            Me.table_AgencyProcessSequenceCalsavo = CType(MyBase.Tables("_AgencyProcessSequenceCalsavo"),_AgencyProcessSequenceCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgencyProcessSequenceCalsavo) Is Nothing) Then
                    Me.table_AgencyProcessSequenceCalsavo.InitVars
                End If
            End If
            ' This key begins with letters, so the field name has no underscore between "table"
            ' and the key. Compare "_AgencyClosingDateHst", whose leading underscore gives
            ' table_AgencyClosingDateHst.
            Me.tablesp_GenAgentAccountHist = CType(MyBase.Tables("sp_GenAgentAccountHist"),sp_GenAgentAccountHistDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenAgentAccountHist) Is Nothing) Then
                    Me.tablesp_GenAgentAccountHist.InitVars
                End If
            End If
            Me.tablesp_GenerateAgentOverridingHst = CType(MyBase.Tables("sp_GenerateAgentOverridingHst"),sp_GenerateAgentOverridingHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateAgentOverridingHst) Is Nothing) Then
                    Me.tablesp_GenerateAgentOverridingHst.InitVars
                End If
            End If
            ' "sp_GenerateAgentTrailerHist", "_AgentTrailerHst" and "v_AgentTrailerHst" are three
            ' separate keys for three separate tables and fields. Renaming one table in the schema
            ' means changing only its own lookup string and field.
            Me.tablesp_GenerateAgentTrailerHist = CType(MyBase.Tables("sp_GenerateAgentTrailerHist"),sp_GenerateAgentTrailerHistDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateAgentTrailerHist) Is Nothing) Then
                    Me.tablesp_GenerateAgentTrailerHist.InitVars
                End If
            End If
            Me.tablesp_RollAgentComm = CType(MyBase.Tables("sp_RollAgentComm"),sp_RollAgentCommDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_RollAgentComm) Is Nothing) Then
                    Me.tablesp_RollAgentComm.InitVars
                End If
            End If
            ' Beside it, "spGetAgentAccountCommSum" is looked up later under its own key. The two
            ' share a prefix but never share a table or a field.
            Me.tablespGetAgentAccountCommDetails = CType(MyBase.Tables("spGetAgentAccountCommDetails"),spGetAgentAccountCommDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentAccountCommDetails) Is Nothing) Then
                    Me.tablespGetAgentAccountCommDetails.InitVars
                End If
            End If
            ' "spCalcAgentBaseComm" and the later "spReCalcAgentBaseCommTrn" differ by "Re" and
            ' "Trn". Each must match its table's name exactly for its field to be set.
            Me.tablespCalcAgentBaseComm = CType(MyBase.Tables("spCalcAgentBaseComm"),spCalcAgentBaseCommDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespCalcAgentBaseComm) Is Nothing) Then
                    Me.tablespCalcAgentBaseComm.InitVars
                End If
            End If
            ' "_AgentPaymentTrn" and the later "pvGetAgentPaymentTrnData" are different tables.
            ' Only the key passed to Tables decides which object a field receives.
            Me.table_AgentPaymentTrn = CType(MyBase.Tables("_AgentPaymentTrn"),_AgentPaymentTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentPaymentTrn) Is Nothing) Then
                    Me.table_AgentPaymentTrn.InitVars
                End If
            End If
            Me.tableLorvoVexPaymentSettlementTrn = CType(MyBase.Tables("LorvoVexPaymentSettlementTrn"),LorvoVexPaymentSettlementTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLorvoVexPaymentSettlementTrn) Is Nothing) Then
                    Me.tableLorvoVexPaymentSettlementTrn.InitVars
                End If
            End If
            Me.table_AgentChargeCodeCalsavo = CType(MyBase.Tables("_AgentChargeCodeCalsavo"),_AgentChargeCodeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentChargeCodeCalsavo) Is Nothing) Then
                    Me.table_AgentChargeCodeCalsavo.InitVars
                End If
            End If
            Me.tablespCalcCapitalInjSalesCharge = CType(MyBase.Tables("spCalcCapitalInjSalesCharge"),spCalcCapitalInjSalesChargeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespCalcCapitalInjSalesCharge) Is Nothing) Then
                    Me.tablespCalcCapitalInjSalesCharge.InitVars
                End If
            End If
            Me.table_AgentCampaignCalsavo = CType(MyBase.Tables("_AgentCampaignCalsavo"),_AgentCampaignCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentCampaignCalsavo) Is Nothing) Then
                    Me.table_AgentCampaignCalsavo.InitVars
                End If
            End If
            ' This key differs from "_AgencyClosingDateHst" at the top of the method, so it binds
            ' a second, distinct table. Setting one field never affects the other.
            Me.tablepvAgencyClosingDateHstSortDesc = CType(MyBase.Tables("pvAgencyClosingDateHstSortDesc"),pvAgencyClosingDateHstSortDescDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvAgencyClosingDateHstSortDesc) Is Nothing) Then
                    Me.tablepvAgencyClosingDateHstSortDesc.InitVars
                End If
            End If
            Me.tablespReCalcAgentBaseCommTrn = CType(MyBase.Tables("spReCalcAgentBaseCommTrn"),spReCalcAgentBaseCommTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespReCalcAgentBaseCommTrn) Is Nothing) Then
                    Me.tablespReCalcAgentBaseCommTrn.InitVars
                End If
            End If
            ' This table and _AgentComCategoryCalsavo (bound further down) are the two named in
            ' FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo. Both must be bound for that relation's
            ' tables to be reachable through the typed fields.
            Me.table_AgentTrailerCommCalsavo = CType(MyBase.Tables("_AgentTrailerCommCalsavo"),_AgentTrailerCommCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentTrailerCommCalsavo) Is Nothing) Then
                    Me.table_AgentTrailerCommCalsavo.InitVars
                End If
            End If
            ' The "UTF" tables, this one and the later "_AgentUTFTrailerCommCalsavo", have their
            ' own keys, separate from the non-UTF trailer tables bound elsewhere.
            Me.tablesp_GenerateAgentUTFTrailerHist = CType(MyBase.Tables("sp_GenerateAgentUTFTrailerHist"),sp_GenerateAgentUTFTrailerHistDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateAgentUTFTrailerHist) Is Nothing) Then
                    Me.tablesp_GenerateAgentUTFTrailerHist.InitVars
                End If
            End If
            Me.table_AgentFundHst = CType(MyBase.Tables("_AgentFundHst"),_AgentFundHstDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentFundHst) Is Nothing) Then
                    Me.table_AgentFundHst.InitVars
                End If
            End If
            Me.tablepGetTranAgentCode = CType(MyBase.Tables("pGetTranAgentCode"),pGetTranAgentCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetTranAgentCode) Is Nothing) Then
                    Me.tablepGetTranAgentCode.InitVars
                End If
            End If
            Me.tablesp_ChangeAgentCode = CType(MyBase.Tables("sp_ChangeAgentCode"),sp_ChangeAgentCodeDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_ChangeAgentCode) Is Nothing) Then
                    Me.tablesp_ChangeAgentCode.InitVars
                End If
            End If
            Me.table_AgentLicenseInfoCalsavo = CType(MyBase.Tables("_AgentLicenseInfoCalsavo"),_AgentLicenseInfoCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentLicenseInfoCalsavo) Is Nothing) Then
                    Me.table_AgentLicenseInfoCalsavo.InitVars
                End If
            End If
            Me.table_AgentAttributeCodeCalsavo = CType(MyBase.Tables("_AgentAttributeCodeCalsavo"),_AgentAttributeCodeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentAttributeCodeCalsavo) Is Nothing) Then
                    Me.table_AgentAttributeCodeCalsavo.InitVars
                End If
            End If
            ' "spGetAgentListing" has no underscore after "sp", while the later
            ' "sp_GetAgentListing_TranDetails", "sp_GetAgentListing_TranDetails_Trailer" and
            ' "sp_GetAgentListing_OverrideHistory" do. So these four keys name four different
            ' tables.
            Me.tablespGetAgentListing = CType(MyBase.Tables("spGetAgentListing"),spGetAgentListingDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentListing) Is Nothing) Then
                    Me.tablespGetAgentListing.InitVars
                End If
            End If
            ' "_AgentLendingHst", "sp_GenerateAgentLendingHst" and "_AgentLendingTaggingCalsavo"
            ' are bound in separate blocks, and none is reached through another.
            Me.table_AgentLendingHst = CType(MyBase.Tables("_AgentLendingHst"),_AgentLendingHstDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentLendingHst) Is Nothing) Then
                    Me.table_AgentLendingHst.InitVars
                End If
            End If
            Me.tablesp_GenerateAgentLendingHst = CType(MyBase.Tables("sp_GenerateAgentLendingHst"),sp_GenerateAgentLendingHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GenerateAgentLendingHst) Is Nothing) Then
                    Me.tablesp_GenerateAgentLendingHst.InitVars
                End If
            End If
            Me.table_AgentTrailerHst = CType(MyBase.Tables("_AgentTrailerHst"),_AgentTrailerHstDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentTrailerHst) Is Nothing) Then
                    Me.table_AgentTrailerHst.InitVars
                End If
            End If
            Me.table_AgentAssetClassCalsavo = CType(MyBase.Tables("_AgentAssetClassCalsavo"),_AgentAssetClassCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentAssetClassCalsavo) Is Nothing) Then
                    Me.table_AgentAssetClassCalsavo.InitVars
                End If
            End If
            Me.table_AgentOthCodeMapCalsavo = CType(MyBase.Tables("_AgentOthCodeMapCalsavo"),_AgentOthCodeMapCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentOthCodeMapCalsavo) Is Nothing) Then
                    Me.table_AgentOthCodeMapCalsavo.InitVars
                End If
            End If
            Me.tablespGetAgentAssetClassByAgent = CType(MyBase.Tables("spGetAgentAssetClassByAgent"),spGetAgentAssetClassByAgentDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentAssetClassByAgent) Is Nothing) Then
                    Me.tablespGetAgentAssetClassByAgent.InitVars
                End If
            End If
            Me.table_AgentBaseRateChartCalsavo = CType(MyBase.Tables("_AgentBaseRateChartCalsavo"),_AgentBaseRateChartCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentBaseRateChartCalsavo) Is Nothing) Then
                    Me.table_AgentBaseRateChartCalsavo.InitVars
                End If
            End If
            Me.table_AgentAttributeCalsavo = CType(MyBase.Tables("_AgentAttributeCalsavo"),_AgentAttributeCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentAttributeCalsavo) Is Nothing) Then
                    Me.table_AgentAttributeCalsavo.InitVars
                End If
            End If
            Me.tablesp_GetPaymentFileView = CType(MyBase.Tables("sp_GetPaymentFileView"),sp_GetPaymentFileViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetPaymentFileView) Is Nothing) Then
                    Me.tablesp_GetPaymentFileView.InitVars
                End If
            End If
            Me.tablesp_GetPaymentView = CType(MyBase.Tables("sp_GetPaymentView"),sp_GetPaymentViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetPaymentView) Is Nothing) Then
                    Me.tablesp_GetPaymentView.InitVars
                End If
            End If
            ' For this key the field is tableAPI_AgentInfo and the type is API_AgentInfoDataTable.
            ' The same "table" prefix and "DataTable" suffix rule applies as for every other
            ' table.
            Me.tableAPI_AgentInfo = CType(MyBase.Tables("API_AgentInfo"),API_AgentInfoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAPI_AgentInfo) Is Nothing) Then
                    Me.tableAPI_AgentInfo.InitVars
                End If
            End If
            Me.table_AgentLendingTaggingCalsavo = CType(MyBase.Tables("_AgentLendingTaggingCalsavo"),_AgentLendingTaggingCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentLendingTaggingCalsavo) Is Nothing) Then
                    Me.table_AgentLendingTaggingCalsavo.InitVars
                End If
            End If
            ' The tables whose keys begin with "Lod_" are interleaved with the agent tables. The
            ' order of the blocks does not group them, and nothing here relies on one of them
            ' being bound before another.
            Me.tableLod_Main = CType(MyBase.Tables("Lod_Main"),Lod_MainDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLod_Main) Is Nothing) Then
                    Me.tableLod_Main.InitVars
                End If
            End If
            ' The second table named in FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo. Its name
            ' starts with an underscore, which gives the doubled underscore inside that relation
            ' name.
            Me.table_AgentComCategoryCalsavo = CType(MyBase.Tables("_AgentComCategoryCalsavo"),_AgentComCategoryCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentComCategoryCalsavo) Is Nothing) Then
                    Me.table_AgentComCategoryCalsavo.InitVars
                End If
            End If
            ' All table fields, including the covenant tables, are set before any relation field.
            ' Code that reads a relation field after this method has finished will therefore also
            ' find the table fields already set.
            Me.tableLod_Covenants = CType(MyBase.Tables("Lod_Covenants"),Lod_CovenantsDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLod_Covenants) Is Nothing) Then
                    Me.tableLod_Covenants.InitVars
                End If
            End If
            Me.tableLod_CovenantBreakdown = CType(MyBase.Tables("Lod_CovenantBreakdown"),Lod_CovenantBreakdownDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLod_CovenantBreakdown) Is Nothing) Then
                    Me.tableLod_CovenantBreakdown.InitVars
                End If
            End If
            Me.tableLod_CovenantsAdvisorRefMapping = CType(MyBase.Tables("Lod_CovenantsAdvisorRefMapping"),Lod_CovenantsAdvisorRefMappingDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLod_CovenantsAdvisorRefMapping) Is Nothing) Then
                    Me.tableLod_CovenantsAdvisorRefMapping.InitVars
                End If
            End If
            ' Lod_HORetentionContractCalsavo sits beside the covenant tables. Only the relation names
            ' at the end tie them together, so none is bound through another.
            Me.tableLod_HORetentionContractCalsavo = CType(MyBase.Tables("Lod_HORetentionContractCalsavo"),Lod_HORetentionContractCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLod_HORetentionContractCalsavo) Is Nothing) Then
                    Me.tableLod_HORetentionContractCalsavo.InitVars
                End If
            End If
            Me.table_AgentCommChartCalsavo = CType(MyBase.Tables("_AgentCommChartCalsavo"),_AgentCommChartCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentCommChartCalsavo) Is Nothing) Then
                    Me.table_AgentCommChartCalsavo.InitVars
                End If
            End If
            ' "_AgentMasterHst", "_AgentMasterSpecialCalsavo" and the later
            ' "pGetAgentMasterHstView" are three keys and three fields. A Nothing in one of them
            ' says nothing about the others.
            Me.table_AgentMasterHst = CType(MyBase.Tables("_AgentMasterHst"),_AgentMasterHstDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentMasterHst) Is Nothing) Then
                    Me.table_AgentMasterHst.InitVars
                End If
            End If
            Me.table_AgentMasterSpecialCalsavo = CType(MyBase.Tables("_AgentMasterSpecialCalsavo"),_AgentMasterSpecialCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentMasterSpecialCalsavo) Is Nothing) Then
                    Me.table_AgentMasterSpecialCalsavo.InitVars
                End If
            End If
            Me.tablespGetAgentAccountCommSum = CType(MyBase.Tables("spGetAgentAccountCommSum"),spGetAgentAccountCommSumDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentAccountCommSum) Is Nothing) Then
                    Me.tablespGetAgentAccountCommSum.InitVars
                End If
            End If
            Me.tableAgentTransbyCloseDate = CType(MyBase.Tables("AgentTransbyCloseDate"),AgentTransbyCloseDateDataTable)
            If (initTable = true) Then
                If (Not (Me.tableAgentTransbyCloseDate) Is Nothing) Then
                    Me.tableAgentTransbyCloseDate.InitVars
                End If
            End If
            Me.tablesp_CreateAgentPair = CType(MyBase.Tables("sp_CreateAgentPair"),sp_CreateAgentPairDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_CreateAgentPair) Is Nothing) Then
                    Me.tablesp_CreateAgentPair.InitVars
                End If
            End If
            ' The key starts with "p", not "sp" or "pv", so the field is
            ' tablepGetAgentMasterHstView. Each field name copies its key character for character.
            Me.tablepGetAgentMasterHstView = CType(MyBase.Tables("pGetAgentMasterHstView"),pGetAgentMasterHstViewDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepGetAgentMasterHstView) Is Nothing) Then
                    Me.tablepGetAgentMasterHstView.InitVars
                End If
            End If
            Me.tablesp_GetAgentListing_TranDetails = CType(MyBase.Tables("sp_GetAgentListing_TranDetails"),sp_GetAgentListing_TranDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetAgentListing_TranDetails) Is Nothing) Then
                    Me.tablesp_GetAgentListing_TranDetails.InitVars
                End If
            End If
            Me.tablesp_GetAgentListing_TranDetails_Trailer = CType(MyBase.Tables("sp_GetAgentListing_TranDetails_Trailer"),sp_GetAgentListing_TranDetails_TrailerDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetAgentListing_TranDetails_Trailer) Is Nothing) Then
                    Me.tablesp_GetAgentListing_TranDetails_Trailer.InitVars
                End If
            End If
            Me.table_AgentMiscCommTrn = CType(MyBase.Tables("_AgentMiscCommTrn"),_AgentMiscCommTrnDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentMiscCommTrn) Is Nothing) Then
                    Me.table_AgentMiscCommTrn.InitVars
                End If
            End If
            Me.tablesp_GetAgentListing_OverrideHistory = CType(MyBase.Tables("sp_GetAgentListing_OverrideHistory"),sp_GetAgentListing_OverrideHistoryDataTable)
            If (initTable = true) Then
                If (Not (Me.tablesp_GetAgentListing_OverrideHistory) Is Nothing) Then
                    Me.tablesp_GetAgentListing_OverrideHistory.InitVars
                End If
            End If
            ' "spArchiveAgentAccountHst" is one of four account history keys here. The others are
            ' "v_AgentAccountHst", "_AgentAccountHst" and "_AgentAccountHstDetail", each bound in
            ' its own block.
            Me.tablespArchiveAgentAccountHst = CType(MyBase.Tables("spArchiveAgentAccountHst"),spArchiveAgentAccountHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespArchiveAgentAccountHst) Is Nothing) Then
                    Me.tablespArchiveAgentAccountHst.InitVars
                End If
            End If
            Me.table_AgentUTFTrailerCommCalsavo = CType(MyBase.Tables("_AgentUTFTrailerCommCalsavo"),_AgentUTFTrailerCommCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentUTFTrailerCommCalsavo) Is Nothing) Then
                    Me.table_AgentUTFTrailerCommCalsavo.InitVars
                End If
            End If
            ' The "v_" keys, this one, "v_AgentOverrideHistory" and "v_AgentTrailerHst", come just
            ' before their underscore-prefixed counterparts. Even so, they are separate tables,
            ' and neither lookup can return the other's table.
            Me.tablev_AgentAccountHst = CType(MyBase.Tables("v_AgentAccountHst"),v_AgentAccountHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AgentAccountHst) Is Nothing) Then
                    Me.tablev_AgentAccountHst.InitVars
                End If
            End If
            Me.tablev_AgentOverrideHistory = CType(MyBase.Tables("v_AgentOverrideHistory"),v_AgentOverrideHistoryDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AgentOverrideHistory) Is Nothing) Then
                    Me.tablev_AgentOverrideHistory.InitVars
                End If
            End If
            Me.tablev_AgentTrailerHst = CType(MyBase.Tables("v_AgentTrailerHst"),v_AgentTrailerHstDataTable)
            If (initTable = true) Then
                If (Not (Me.tablev_AgentTrailerHst) Is Nothing) Then
                    Me.tablev_AgentTrailerHst.InitVars
                End If
            End If
            ' "_AgentAccountHst" and "_AgentAccountHstDetail" share a prefix, but each lookup
            ' matches its full string. The Detail table therefore never ends up in this field.
            Me.table_AgentAccountHst = CType(MyBase.Tables("_AgentAccountHst"),_AgentAccountHstDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentAccountHst) Is Nothing) Then
                    Me.table_AgentAccountHst.InitVars
                End If
            End If
            Me.table_AgentAccountHstDetail = CType(MyBase.Tables("_AgentAccountHstDetail"),_AgentAccountHstDetailDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentAccountHstDetail) Is Nothing) Then
                    Me.table_AgentAccountHstDetail.InitVars
                End If
            End If
            Me.table_AgentOverrideHistory = CType(MyBase.Tables("_AgentOverrideHistory"),_AgentOverrideHistoryDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentOverrideHistory) Is Nothing) Then
                    Me.table_AgentOverrideHistory.InitVars
                End If
            End If
            Me.table_AgentCalsavo = CType(MyBase.Tables("_AgentCalsavo"),_AgentCalsavoDataTable)
            If (initTable = true) Then
                If (Not (Me.table_AgentCalsavo) Is Nothing) Then
                    Me.table_AgentCalsavo.InitVars
                End If
            End If
            ' A long key still follows the same rule. "spGetTotalAgentOutstandingPmtByCommClass"
            ' gives the field tablespGetTotalAgentOutstandingPmtByCommClass and the type
            ' spGetTotalAgentOutstandingPmtByCommClassDataTable.
            Me.tablespGetTotalAgentOutstandingPmtByCommClass = CType(MyBase.Tables("spGetTotalAgentOutstandingPmtByCommClass"),spGetTotalAgentOutstandingPmtByCommClassDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetTotalAgentOutstandingPmtByCommClass) Is Nothing) Then
                    Me.tablespGetTotalAgentOutstandingPmtByCommClass.InitVars
                End If
            End If
            ' "Lod_TranUpload" and the next key, "pvGetLodTranUploadPaidStatus", are separate
            ' tables. The second does not depend on the first being found.
            Me.tableLod_TranUpload = CType(MyBase.Tables("Lod_TranUpload"),Lod_TranUploadDataTable)
            If (initTable = true) Then
                If (Not (Me.tableLod_TranUpload) Is Nothing) Then
                    Me.tableLod_TranUpload.InitVars
                End If
            End If
            Me.tablepvGetLodTranUploadPaidStatus = CType(MyBase.Tables("pvGetLodTranUploadPaidStatus"),pvGetLodTranUploadPaidStatusDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvGetLodTranUploadPaidStatus) Is Nothing) Then
                    Me.tablepvGetLodTranUploadPaidStatus.InitVars
                End If
            End If
            ' Adding "DataTable" to a key that already ends in "Data" gives
            ' pvGetAgentPaymentTrnDataDataTable, with "Data" twice. That is the type name, not a
            ' typo to correct.
            Me.tablepvGetAgentPaymentTrnData = CType(MyBase.Tables("pvGetAgentPaymentTrnData"),pvGetAgentPaymentTrnDataDataTable)
            If (initTable = true) Then
                If (Not (Me.tablepvGetAgentPaymentTrnData) Is Nothing) Then
                    Me.tablepvGetAgentPaymentTrnData.InitVars
                End If
            End If
            Me.tablespGetAgentOvrPaymentDetails = CType(MyBase.Tables("spGetAgentOvrPaymentDetails"),spGetAgentOvrPaymentDetailsDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespGetAgentOvrPaymentDetails) Is Nothing) Then
                    Me.tablespGetAgentOvrPaymentDetails.InitVars
                End If
            End If
            ' This is the last table block. After it, every table field holds either the matching
            ' typed table or Nothing, and the method moves on to the relation fields.
            Me.tablespUpdateOvrAgentPaymentIDNFlag = CType(MyBase.Tables("spUpdateOvrAgentPaymentIDNFlag"),spUpdateOvrAgentPaymentIDNFlagDataTable)
            If (initTable = true) Then
                If (Not (Me.tablespUpdateOvrAgentPaymentIDNFlag) Is Nothing) Then
                    Me.tablespUpdateOvrAgentPaymentIDNFlag.InitVars
                End If
            End If
            ' Relations are read after all tables and do not depend on initTable. They get no
            ' Nothing check: the lookup by name returns Nothing for an unknown relation, so the
            ' field is silently Nothing until something uses it. The name is built as "FK_" +
            ' "_AgentTrailerCommCalsavo" + "_" + "_AgentComCategoryCalsavo", which is why it has doubled
            ' underscores.
            Me.relationFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo = Me.Relations("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo")
            ' This name and the next two begin with lowercase "fk_", while the first relation name
            ' begins with "FK_". Each string must match the name the relation was given when it
            ' was added to the collection.
            Me.relationfk_Lod_CovenantBreakdown_CovenantCode = Me.Relations("fk_Lod_CovenantBreakdown_CovenantCode")
            Me.relationfk_Lod_CovenantsAdvisorRefMapping_CovenantCode = Me.Relations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode")
            ' This is the last assignment. Relation fields get no InitVars call, so after this
            ' line the method has no further work for any table or relation.
            Me.relationfk_Lod_Covenants_ContractId = Me.Relations("fk_Lod_Covenants_ContractId")
        End Sub
        
    End Class
    
End Namespace
