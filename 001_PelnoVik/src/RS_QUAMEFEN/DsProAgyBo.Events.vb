Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgencyClosingDateHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgencyClosingDateHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `_AgencyProcessSequenceCalsavo` row changes. Its table is
        ''' added second, at `Tables(1)`. Any positional lookup in `Tables` follows the order of the
        ''' `Add` calls in `InitClass`, not the order in which these delegates are declared.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgencyProcessSequenceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgencyProcessSequenceCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The args class for this handler is defined below and exposes only `Row` and `Action`.
        ''' The `_AgentAccountHst` table is added late, at `Tables(57)`, right after the three `v_`
        ''' tables.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAccountHstRowChangeEvent)
        
        ''' <summary>
        ''' e arrives as the `_AgentAccountHstDetailRowChangeEvent` defined below, so a handler
        ''' reads `e.Row` already typed. sender is only an Object and must be cast before its
        ''' members are used. The table sits at `Tables(58)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAccountHstDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAccountHstDetailRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentAssetClassCalsavo` row changes. Its table is added at
        ''' `Tables(26)` and takes part in none of the four relations `InitClass` builds, so its
        ''' rows have no related rows reachable through them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAssetClassCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAssetClassCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentAttributeCalsavo` handler shape, with the table at `Tables(30)`. As
        ''' with every delegate here, it is multicast: several handlers with this signature can be
        ''' combined, and each runs in turn when the delegate is invoked.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAttributeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentAttributeCodeCalsavo` handler signature. Its table is added at
        ''' `Tables(21)`, directly after `_AgentLicenseInfoCalsavo` at `Tables(20)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAttributeCodeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `_AgentBaseRateChartCalsavo` rows, whose table is
        ''' registered at `Tables(29)` with no relation to any other table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentBaseRateChartCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentBaseRateChartCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `_AgentCalsavo` is defined below. The table is added at `Tables(60)`,
        ''' after `_AgentOverrideHistory` and before the outstanding-payment table at `Tables(61)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentCampaignCalsavo` row changes, with the table at
        ''' `Tables(12)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentCampaignCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentCampaignCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' `_AgentChargeCodeCalsavo` supplies `qChargeCode` as the parent column of the first
        ''' relation in `InitClass`. Its rows are the parents from which matching
        ''' `_AgentTrailerCommCalsavo` rows are looked up. The table sits at `Tables(10)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentChargeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentChargeCodeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentComCategoryCalsavo` handler shape, with the table at `Tables(36)`. No
        ''' relation built in `InitClass` uses a column of this table; the first relation takes its
        ''' columns from `_AgentChargeCodeCalsavo` and `_AgentTrailerCommCalsavo`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentComCategoryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentComCategoryCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentCommChartCalsavo` row changes. Its table is added at
        ''' `Tables(41)`, immediately after the last of the `Lod_` contract tables.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentCommChartCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentCommChartCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentFundHst` handler shape, with the table at `Tables(17)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentFundHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentFundHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentLendingHst` rows, with the table at `Tables(23)`. It is
        ''' immediately followed by `sp_GenerateAgentLendingHst` at `Tables(24)`, and no relation
        ''' joins the two.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentLendingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentLendingHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `_AgentLendingTaggingCalsavo`, whose table is added at
        ''' `Tables(34)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentLendingTaggingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentLendingTaggingCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentLicenseInfoCalsavo` row changes, with the table at
        ''' `Tables(20)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentLicenseInfoCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentLicenseInfoCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentMasterHst` handler shape. Its table sits at `Tables(42)`, and
        ''' `_AgentMasterSpecialCalsavo` follows at `Tables(43)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentMasterHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentMasterHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentMasterSpecialCalsavo` row changes, with the table
        ''' registered at `Tables(43)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentMasterSpecialCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentMasterSpecialCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentMiscCommTrn` handler shape, with the table at `Tables(50)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentMiscCommTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentMiscCommTrnRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentOthCodeMapCalsavo` rows, whose table is added at
        ''' `Tables(27)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentOthCodeMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentOthCodeMapCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `_AgentOverrideHistory` is defined below. The table sits at
        ''' `Tables(59)`, separate from `v_AgentOverrideHistory` at `Tables(55)`, with no relation
        ''' between them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentOverrideHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentOverrideHistoryRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `_AgentPaymentTrn` row changes. The table is added at
        ''' `Tables(8)`, immediately before `LorvoVexPaymentSettlementTrn` at `Tables(9)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentPaymentTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentPaymentTrnRowChangeEvent)
        
        ''' <summary>
        ''' `_AgentTrailerCommCalsavo` is the child side of the first relation, through
        ''' `ThChargeCode`, with the table at `Tables(15)`. Because that relation creates no
        ''' constraint, a new `ThChargeCode` value is never checked against the charge-code table,
        ''' and parent edits do not cascade here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentTrailerCommCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentTrailerCommCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `_AgentTrailerHst` row changes, with the table at
        ''' `Tables(25)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentTrailerHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentTrailerHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the `_AgentUTFTrailerCommCalsavo` handler shape. Its table is added at
        ''' `Tables(53)`, after `spArchiveAgentAccountHst`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentUTFTrailerCommCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentUTFTrailerCommCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Unlike most names here, `AgentTransbyCloseDate` carries no leading underscore, and its
        ''' handler and args types follow the same pattern. The table sits at `Tables(45)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub AgentTransbyCloseDateRowChangeEventHandler(ByVal sender As Object, ByVal e As AgentTransbyCloseDateRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `API_AgentInfo` row changes, with the table at `Tables(33)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub API_AgentInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As API_AgentInfoRowChangeEvent)
        
        ''' <summary>
        ''' `Lod_CovenantBreakdown` rows are children of `Lod_Covenants` through `CovenantCode`.
        ''' `GetChildRows` on a covenant row, using that relation, returns the breakdown rows with
        ''' the same code. The table sits at `Tables(38)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_CovenantBreakdownRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_CovenantBreakdownRowChangeEvent)
        
        ''' <summary>
        ''' `Lod_Covenants` is the middle of a three-level chain. Through `CovenantCode` it is the
        ''' parent of both the breakdown and the advisor-mapping tables, and through `ContractId` it
        ''' is the child of the retention-contract table. Changing a covenant's `CovenantCode`
        ''' leaves child rows with the old code no longer returned as its children. The table sits
        ''' at `Tables(37)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_CovenantsRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_CovenantsRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `Lod_CovenantsAdvisorRefMapping` rows, the second child table
        ''' keyed by `CovenantCode` on `Lod_Covenants`, with the table at `Tables(39)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_CovenantsAdvisorRefMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_CovenantsAdvisorRefMappingRowChangeEvent)
        
        ''' <summary>
        ''' `Lod_HORetentionContractCalsavo` is the top of the contract chain. Its table is added at
        ''' `Tables(40)`, after its child table `Lod_Covenants`; that works because every relation
        ''' is added only once all tables are in place.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_HORetentionContractCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_HORetentionContractCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `Lod_Main` row changes. The table sits at `Tables(35)` and
        ''' joins no relation, despite sharing the `Lod_` prefix with the linked covenant tables.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_MainRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_MainRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `Lod_TranUpload` is defined below, and the table sits at
        ''' `Tables(62)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_TranUploadRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_TranUploadRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `LorvoVexPaymentSettlementTrn` row changes, with the table at
        ''' `Tables(9)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPaymentSettlementTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPaymentSettlementTrnRowChangeEvent)
        
        ''' <summary>
        ''' This is the `pGetAgentMasterHstView` handler shape. Its table is added at `Tables(47)`,
        ''' separate from `_AgentMasterHst` at `Tables(42)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetAgentMasterHstViewRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetAgentMasterHstViewRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `pGetTranAgentCode` rows, with the table at `Tables(18)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetTranAgentCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetTranAgentCodeRowChangeEvent)
        
        ''' <summary>
        ''' `pvAgencyClosingDateHstSortDesc` is registered at `Tables(13)` as a table of its own,
        ''' unrelated to `_AgencyClosingDateHst` at `Tables(0)`. A row changed in one does not
        ''' appear in the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvAgencyClosingDateHstSortDescRowChangeEventHandler(ByVal sender As Object, ByVal e As pvAgencyClosingDateHstSortDescRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `pvGetAgentPaymentTrnData` is defined below, and the table sits at
        ''' `Tables(64)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvGetAgentPaymentTrnDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pvGetAgentPaymentTrnDataRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `pvGetLodTranUploadPaidStatus` is defined below. Its table is added
        ''' at `Tables(63)`, directly after `Lod_TranUpload`, with no relation between the two.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvGetLodTranUploadPaidStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pvGetLodTranUploadPaidStatusRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_ChangeAgentCode` row changes, with the table at
        ''' `Tables(19)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ChangeAgentCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ChangeAgentCodeRowChangeEvent)
        
        ''' <summary>
        ''' This is the `sp_CreateAgentPair` handler shape, with the table at `Tables(46)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CreateAgentPairRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CreateAgentPairRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_GenAgentAccountHist` rows. Its table is the third one
        ''' added, at `Tables(2)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenAgentAccountHistRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenAgentAccountHistRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `sp_GenerateAgentLendingHst`, with the table at
        ''' `Tables(24)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentLendingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentLendingHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_GenerateAgentOverridingHst` row changes, with the table at
        ''' `Tables(3)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentOverridingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentOverridingHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the `sp_GenerateAgentTrailerHist` handler shape, with the table at `Tables(4)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentTrailerHistRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentTrailerHistRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_GenerateAgentUTFTrailerHist` rows, whose table is added at
        ''' `Tables(16)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentUTFTrailerHistRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentUTFTrailerHistRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `sp_GetAgentListing_OverrideHistory`, with the table at
        ''' `Tables(51)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetAgentListing_OverrideHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAgentListing_OverrideHistoryRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_GetAgentListing_TranDetails` row changes. The table sits
        ''' at `Tables(48)`, with its `_Trailer` counterpart right after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetAgentListing_TranDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAgentListing_TranDetailsRowChangeEvent)
        
        ''' <summary>
        ''' This is the `sp_GetAgentListing_TranDetails_Trailer` handler shape, with the table at
        ''' `Tables(49)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetAgentListing_TranDetails_TrailerRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAgentListing_TranDetails_TrailerRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_GetPaymentFileView` rows, with the table at `Tables(31)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetPaymentFileViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPaymentFileViewRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `sp_GetPaymentView`, with the table at `Tables(32)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetPaymentViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPaymentViewRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `sp_RollAgentComm` row changes, with the table at `Tables(5)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RollAgentCommRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RollAgentCommRowChangeEvent)
        
        ''' <summary>
        ''' This is the `spArchiveAgentAccountHst` handler shape, with the table at `Tables(52)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spArchiveAgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As spArchiveAgentAccountHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `spCalcAgentBaseComm` rows. Its table is added at `Tables(7)`,
        ''' while `spReCalcAgentBaseCommTrn` sits separately at `Tables(14)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCalcAgentBaseCommRowChangeEventHandler(ByVal sender As Object, ByVal e As spCalcAgentBaseCommRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `spCalcCapitalInjSalesCharge`, with the table at
        ''' `Tables(11)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCalcCapitalInjSalesChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As spCalcCapitalInjSalesChargeRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `spGetAgentAccountCommDetails` row changes, with the table at
        ''' `Tables(6)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentAccountCommDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentAccountCommDetailsRowChangeEvent)
        
        ''' <summary>
        ''' This is the `spGetAgentAccountCommSum` handler shape, with the table at `Tables(44)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentAccountCommSumRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentAccountCommSumRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `spGetAgentAssetClassByAgent` rows, with the table at
        ''' `Tables(28)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentAssetClassByAgentRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentAssetClassByAgentRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `spGetAgentListing`, with the table at `Tables(22)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentListingRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentListingRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `spGetAgentOvrPaymentDetails` is defined below, and the table sits at
        ''' `Tables(65)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentOvrPaymentDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentOvrPaymentDetailsRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `spGetTotalAgentOutstandingPmtByCommClass` is defined below, and the
        ''' table sits at `Tables(61)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `spReCalcAgentBaseCommTrn` row changes, with the table at
        ''' `Tables(14)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spReCalcAgentBaseCommTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As spReCalcAgentBaseCommTrnRowChangeEvent)
        
        ''' <summary>
        ''' The args class for `spUpdateOvrAgentPaymentIDNFlag` is defined below. Its table is the
        ''' last one `InitClass` adds, so, counting from an empty collection, it sits at
        ''' `Tables(66)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdateOvrAgentPaymentIDNFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdateOvrAgentPaymentIDNFlagRowChangeEvent)
        
        ''' <summary>
        ''' This is the handler shape for `v_AgentAccountHst`. The table sits at `Tables(54)` and
        ''' has no relation to `_AgentAccountHst` at `Tables(57)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_AgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AgentAccountHstRowChangeEvent)
        
        ''' <summary>
        ''' This is the signature for `v_AgentOverrideHistory` row changes, with the table at
        ''' `Tables(55)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_AgentOverrideHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AgentOverrideHistoryRowChangeEvent)
        
        ''' <summary>
        ''' This is the `v_AgentTrailerHst` handler shape, with the table at `Tables(56)`.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_AgentTrailerHstRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AgentTrailerHstRowChangeEvent)
        
        ''' <summary>
        ''' `InitClass` builds the whole schema in one pass. It names the set, fixes the XML and
        ''' serialization settings, creates and registers 67 tables, and then links column pairs
        ''' through four relations. Every table and relation field it fills stays Nothing until it
        ''' has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' `DataSetName` becomes the root element name when the set is written as XML, and it
            ' names the set in the schema it emits.
            Me.DataSetName = "DsProAgyBo"
            Me.Prefix = ""
            ' `Namespace` is applied to the XML and schema the set writes. XML read back in needs
            ' the same namespace for its elements to map onto these tables.
            Me.Namespace = "http://tempuri.org/DsProAgyBo.xsd"
            ' With `EnforceConstraints` on, any unique or foreign-key constraints on the tables
            ' are checked as rows change. The four relations below pass False for
            ' createConstraints, so they add none, and nothing here checks that a child value has
            ' a matching parent.
            Me.EnforceConstraints = true
            ' `IncludeSchema` writes the full table and relation schema along with the data when
            ' the set is serialized, instead of omitting it. This makes the payload
            ' self-describing at the cost of size.
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is created, stored in its field, and only then added. The order of the
            ' `Add` calls fixes each table's index, so the first is `Tables(0)` and the
            ' sixty-seventh is `Tables(66)` when the collection starts empty. Adding a table whose
            ' name is already in the collection throws, so each table needs a distinct name.
            Me.table_AgencyClosingDateHst = New _AgencyClosingDateHstDataTable()
            MyBase.Tables.Add(Me.table_AgencyClosingDateHst)
            Me.table_AgencyProcessSequenceCalsavo = New _AgencyProcessSequenceCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgencyProcessSequenceCalsavo)
            Me.tablesp_GenAgentAccountHist = New sp_GenAgentAccountHistDataTable()
            MyBase.Tables.Add(Me.tablesp_GenAgentAccountHist)
            Me.tablesp_GenerateAgentOverridingHst = New sp_GenerateAgentOverridingHstDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateAgentOverridingHst)
            Me.tablesp_GenerateAgentTrailerHist = New sp_GenerateAgentTrailerHistDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateAgentTrailerHist)
            Me.tablesp_RollAgentComm = New sp_RollAgentCommDataTable()
            MyBase.Tables.Add(Me.tablesp_RollAgentComm)
            Me.tablespGetAgentAccountCommDetails = New spGetAgentAccountCommDetailsDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentAccountCommDetails)
            Me.tablespCalcAgentBaseComm = New spCalcAgentBaseCommDataTable()
            MyBase.Tables.Add(Me.tablespCalcAgentBaseComm)
            Me.table_AgentPaymentTrn = New _AgentPaymentTrnDataTable()
            MyBase.Tables.Add(Me.table_AgentPaymentTrn)
            ' Tables for the same area are not grouped in the add order: this settlement table
            ' lands at `Tables(9)`, right after the payment table at `Tables(8)`, while the
            ' payment-view tables come much later, at 31 and 32.
            Me.tableLorvoVexPaymentSettlementTrn = New LorvoVexPaymentSettlementTrnDataTable()
            MyBase.Tables.Add(Me.tableLorvoVexPaymentSettlementTrn)
            Me.table_AgentChargeCodeCalsavo = New _AgentChargeCodeCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentChargeCodeCalsavo)
            Me.tablespCalcCapitalInjSalesCharge = New spCalcCapitalInjSalesChargeDataTable()
            MyBase.Tables.Add(Me.tablespCalcCapitalInjSalesCharge)
            Me.table_AgentCampaignCalsavo = New _AgentCampaignCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentCampaignCalsavo)
            Me.tablepvAgencyClosingDateHstSortDesc = New pvAgencyClosingDateHstSortDescDataTable()
            MyBase.Tables.Add(Me.tablepvAgencyClosingDateHstSortDesc)
            Me.tablespReCalcAgentBaseCommTrn = New spReCalcAgentBaseCommTrnDataTable()
            MyBase.Tables.Add(Me.tablespReCalcAgentBaseCommTrn)
            Me.table_AgentTrailerCommCalsavo = New _AgentTrailerCommCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentTrailerCommCalsavo)
            Me.tablesp_GenerateAgentUTFTrailerHist = New sp_GenerateAgentUTFTrailerHistDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateAgentUTFTrailerHist)
            Me.table_AgentFundHst = New _AgentFundHstDataTable()
            MyBase.Tables.Add(Me.table_AgentFundHst)
            Me.tablepGetTranAgentCode = New pGetTranAgentCodeDataTable()
            MyBase.Tables.Add(Me.tablepGetTranAgentCode)
            Me.tablesp_ChangeAgentCode = New sp_ChangeAgentCodeDataTable()
            MyBase.Tables.Add(Me.tablesp_ChangeAgentCode)
            Me.table_AgentLicenseInfoCalsavo = New _AgentLicenseInfoCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentLicenseInfoCalsavo)
            Me.table_AgentAttributeCodeCalsavo = New _AgentAttributeCodeCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentAttributeCodeCalsavo)
            Me.tablespGetAgentListing = New spGetAgentListingDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentListing)
            Me.table_AgentLendingHst = New _AgentLendingHstDataTable()
            MyBase.Tables.Add(Me.table_AgentLendingHst)
            Me.tablesp_GenerateAgentLendingHst = New sp_GenerateAgentLendingHstDataTable()
            MyBase.Tables.Add(Me.tablesp_GenerateAgentLendingHst)
            Me.table_AgentTrailerHst = New _AgentTrailerHstDataTable()
            MyBase.Tables.Add(Me.table_AgentTrailerHst)
            Me.table_AgentAssetClassCalsavo = New _AgentAssetClassCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentAssetClassCalsavo)
            Me.table_AgentOthCodeMapCalsavo = New _AgentOthCodeMapCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentOthCodeMapCalsavo)
            Me.tablespGetAgentAssetClassByAgent = New spGetAgentAssetClassByAgentDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentAssetClassByAgent)
            Me.table_AgentBaseRateChartCalsavo = New _AgentBaseRateChartCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentBaseRateChartCalsavo)
            Me.table_AgentAttributeCalsavo = New _AgentAttributeCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentAttributeCalsavo)
            Me.tablesp_GetPaymentFileView = New sp_GetPaymentFileViewDataTable()
            MyBase.Tables.Add(Me.tablesp_GetPaymentFileView)
            Me.tablesp_GetPaymentView = New sp_GetPaymentViewDataTable()
            MyBase.Tables.Add(Me.tablesp_GetPaymentView)
            Me.tableAPI_AgentInfo = New API_AgentInfoDataTable()
            MyBase.Tables.Add(Me.tableAPI_AgentInfo)
            Me.table_AgentLendingTaggingCalsavo = New _AgentLendingTaggingCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentLendingTaggingCalsavo)
            Me.tableLod_Main = New Lod_MainDataTable()
            MyBase.Tables.Add(Me.tableLod_Main)
            Me.table_AgentComCategoryCalsavo = New _AgentComCategoryCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentComCategoryCalsavo)
            Me.tableLod_Covenants = New Lod_CovenantsDataTable()
            MyBase.Tables.Add(Me.tableLod_Covenants)
            Me.tableLod_CovenantBreakdown = New Lod_CovenantBreakdownDataTable()
            MyBase.Tables.Add(Me.tableLod_CovenantBreakdown)
            Me.tableLod_CovenantsAdvisorRefMapping = New Lod_CovenantsAdvisorRefMappingDataTable()
            MyBase.Tables.Add(Me.tableLod_CovenantsAdvisorRefMapping)
            Me.tableLod_HORetentionContractCalsavo = New Lod_HORetentionContractCalsavoDataTable()
            MyBase.Tables.Add(Me.tableLod_HORetentionContractCalsavo)
            Me.table_AgentCommChartCalsavo = New _AgentCommChartCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentCommChartCalsavo)
            Me.table_AgentMasterHst = New _AgentMasterHstDataTable()
            MyBase.Tables.Add(Me.table_AgentMasterHst)
            Me.table_AgentMasterSpecialCalsavo = New _AgentMasterSpecialCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentMasterSpecialCalsavo)
            Me.tablespGetAgentAccountCommSum = New spGetAgentAccountCommSumDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentAccountCommSum)
            Me.tableAgentTransbyCloseDate = New AgentTransbyCloseDateDataTable()
            MyBase.Tables.Add(Me.tableAgentTransbyCloseDate)
            Me.tablesp_CreateAgentPair = New sp_CreateAgentPairDataTable()
            MyBase.Tables.Add(Me.tablesp_CreateAgentPair)
            Me.tablepGetAgentMasterHstView = New pGetAgentMasterHstViewDataTable()
            MyBase.Tables.Add(Me.tablepGetAgentMasterHstView)
            Me.tablesp_GetAgentListing_TranDetails = New sp_GetAgentListing_TranDetailsDataTable()
            MyBase.Tables.Add(Me.tablesp_GetAgentListing_TranDetails)
            Me.tablesp_GetAgentListing_TranDetails_Trailer = New sp_GetAgentListing_TranDetails_TrailerDataTable()
            MyBase.Tables.Add(Me.tablesp_GetAgentListing_TranDetails_Trailer)
            Me.table_AgentMiscCommTrn = New _AgentMiscCommTrnDataTable()
            MyBase.Tables.Add(Me.table_AgentMiscCommTrn)
            Me.tablesp_GetAgentListing_OverrideHistory = New sp_GetAgentListing_OverrideHistoryDataTable()
            MyBase.Tables.Add(Me.tablesp_GetAgentListing_OverrideHistory)
            Me.tablespArchiveAgentAccountHst = New spArchiveAgentAccountHstDataTable()
            MyBase.Tables.Add(Me.tablespArchiveAgentAccountHst)
            Me.table_AgentUTFTrailerCommCalsavo = New _AgentUTFTrailerCommCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentUTFTrailerCommCalsavo)
            Me.tablev_AgentAccountHst = New v_AgentAccountHstDataTable()
            MyBase.Tables.Add(Me.tablev_AgentAccountHst)
            Me.tablev_AgentOverrideHistory = New v_AgentOverrideHistoryDataTable()
            MyBase.Tables.Add(Me.tablev_AgentOverrideHistory)
            Me.tablev_AgentTrailerHst = New v_AgentTrailerHstDataTable()
            MyBase.Tables.Add(Me.tablev_AgentTrailerHst)
            Me.table_AgentAccountHst = New _AgentAccountHstDataTable()
            MyBase.Tables.Add(Me.table_AgentAccountHst)
            Me.table_AgentAccountHstDetail = New _AgentAccountHstDetailDataTable()
            MyBase.Tables.Add(Me.table_AgentAccountHstDetail)
            Me.table_AgentOverrideHistory = New _AgentOverrideHistoryDataTable()
            MyBase.Tables.Add(Me.table_AgentOverrideHistory)
            Me.table_AgentCalsavo = New _AgentCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentCalsavo)
            Me.tablespGetTotalAgentOutstandingPmtByCommClass = New spGetTotalAgentOutstandingPmtByCommClassDataTable()
            MyBase.Tables.Add(Me.tablespGetTotalAgentOutstandingPmtByCommClass)
            Me.tableLod_TranUpload = New Lod_TranUploadDataTable()
            MyBase.Tables.Add(Me.tableLod_TranUpload)
            Me.tablepvGetLodTranUploadPaidStatus = New pvGetLodTranUploadPaidStatusDataTable()
            MyBase.Tables.Add(Me.tablepvGetLodTranUploadPaidStatus)
            Me.tablepvGetAgentPaymentTrnData = New pvGetAgentPaymentTrnDataDataTable()
            MyBase.Tables.Add(Me.tablepvGetAgentPaymentTrnData)
            Me.tablespGetAgentOvrPaymentDetails = New spGetAgentOvrPaymentDetailsDataTable()
            MyBase.Tables.Add(Me.tablespGetAgentOvrPaymentDetails)
            Me.tablespUpdateOvrAgentPaymentIDNFlag = New spUpdateOvrAgentPaymentIDNFlagDataTable()
            ' The final table is registered here, which completes the `Tables` collection.
            ' Relations can only be added from this point on, because `Relations.Add` rejects a
            ' relation whose parent or child table does not belong to this DataSet.
            MyBase.Tables.Add(Me.tablespUpdateOvrAgentPaymentIDNFlag)
            ' The parent column is `_AgentChargeCodeCalsavo.qChargeCode` and the child column is
            ' `_AgentTrailerCommCalsavo.ThChargeCode`. Passing False creates no unique or
            ' foreign-key constraint. For example, a charge-code row holding value A has as its
            ' children, via `GetChildRows`, every trailer-commission row whose `ThChargeCode`
            ' equals A, and trailer rows with an unmatched code are still accepted.
            Me.relationFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo = New Global.System.Data.DataRelation("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo", New Global.System.Data.DataColumn() {Me.table_AgentChargeCodeCalsavo.qChargeCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentTrailerCommCalsavo.ThChargeCodeColumn}, false)
            ' The relation is found later by the string given as its name, not by the tables it
            ' joins. Adding a second relation with the same name to `Relations` throws.
            Me.Relations.Add(Me.relationFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo)
            ' `Lod_Covenants.CovenantCode` is the parent and `Lod_CovenantBreakdown.CovenantCode`
            ' the child. Without constraints, a breakdown row may hold a code no covenant has, and
            ' deleting a covenant leaves its breakdown rows in place.
            Me.relationfk_Lod_CovenantBreakdown_CovenantCode = New Global.System.Data.DataRelation("fk_Lod_CovenantBreakdown_CovenantCode", New Global.System.Data.DataColumn() {Me.tableLod_Covenants.CovenantCodeColumn}, New Global.System.Data.DataColumn() {Me.tableLod_CovenantBreakdown.CovenantCodeColumn}, false)
            Me.Relations.Add(Me.relationfk_Lod_CovenantBreakdown_CovenantCode)
            ' This relation uses the same parent column as the breakdown relation, so one covenant
            ' row owns two separate child sets. For example, a covenant with code C has its
            ' breakdown rows and its advisor-mapping rows both selected by equality with C.
            Me.relationfk_Lod_CovenantsAdvisorRefMapping_CovenantCode = New Global.System.Data.DataRelation("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode", New Global.System.Data.DataColumn() {Me.tableLod_Covenants.CovenantCodeColumn}, New Global.System.Data.DataColumn() {Me.tableLod_CovenantsAdvisorRefMapping.CovenantCodeColumn}, false)
            Me.Relations.Add(Me.relationfk_Lod_CovenantsAdvisorRefMapping_CovenantCode)
            ' This relation links `Lod_HORetentionContractCalsavo.ContractId` as parent to
            ' `Lod_Covenants.ContractId` as child, completing the chain contract → covenant →
            ' breakdown or mapping. For example, a contract with id K reaches its covenants with
            ' `ContractId` K, and each of those reaches its own rows by `CovenantCode`.
            Me.relationfk_Lod_Covenants_ContractId = New Global.System.Data.DataRelation("fk_Lod_Covenants_ContractId", New Global.System.Data.DataColumn() {Me.tableLod_HORetentionContractCalsavo.ContractIdColumn}, New Global.System.Data.DataColumn() {Me.tableLod_Covenants.ContractIdColumn}, false)
            ' This relation adds no unique constraint on `ContractId`. If two contract rows share
            ' an id, a covenant with that id has more than one parent through it, and
            ' `GetParentRows` returns all of them.
            Me.Relations.Add(Me.relationfk_Lod_Covenants_ContractId)
        End Sub
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _AgentAccountHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' `eventRow` holds the row the change concerns. It is set only in the constructor and
            ''' never reassigned, so one args object describes one row for its whole life.
            ''' </summary>
            Private eventRow As _AgentAccountHstRow
            
            ''' <summary>
            ''' `eventAction` records which kind of change happened, such as Add, Change, Delete,
            ''' Commit or Rollback. This lets a single handler branch on the action instead of
            ''' needing one handler per kind.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor stores both arguments exactly as given. A Nothing row is not
            ''' rejected, and the `Row` property simply hands it back later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _AgentAccountHstRow, ByVal action As Global.System.Data.DataRowAction)
                ' The `EventArgs` base constructor runs first, and the two private fields are
                ' filled after it.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' `Row` returns the value passed to the constructor on every read. If that row is
            ''' already in the Deleted state, reading its current column values throws, so a handler
            ''' for deletions reads the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _AgentAccountHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' `DataRowAction` is a flags enumeration in which Nothing is 0, Delete 1, Change 2,
            ''' Rollback 4, Commit 8 and Add 16. A single action therefore maps to one bit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _AgentAccountHstDetailRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The detail row is kept independently of any `_AgentAccountHst` row. No relation
            ''' links the two tables, so a handler cannot reach the matching header row through this
            ''' args object.
            ''' </summary>
            Private eventRow As _AgentAccountHstDetailRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The two values are captured together at construction, so `Row` and `Action` always
            ''' describe the same change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _AgentAccountHstDetailRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _AgentAccountHstDetailRow
                Get
                    ' Each read returns the stored row itself, without a lookup or a new instance.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' To test the kind of change, the code masks the flag. For example, when
                    ' Action is Add (16), `Action And DataRowAction.Change` gives 16 And 2 = 0, so
                    ' a test for Change is False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _AgentCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field holds the `_AgentCalsavo` row that changed, and it is exposed only
            ''' through the read-only `Row` property.
            ''' </summary>
            Private eventRow As _AgentCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The arguments are stored without validation, so an action of Nothing (0) is accepted
            ''' as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _AgentCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _AgentCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Commit reports a row whose changes were accepted through `AcceptChanges`, and
            ''' Rollback reports a row whose changes were undone through `RejectChanges`. Neither of
            ''' these means column values were edited by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _AgentOverrideHistoryRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field holds the changed `_AgentOverrideHistory` row. There is no setter, so a
            ''' handler cannot swap the row it reports.
            ''' </summary>
            Private eventRow As _AgentOverrideHistoryRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both fields are assigned once here and are not touched again, which keeps an args
            ''' object stable even if it is stored and read after the event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _AgentOverrideHistoryRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _AgentOverrideHistoryRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' ChangeOriginal (32) reports that only the original version of the row changed, and
            ''' ChangeCurrentAndOriginal (64) reports that both versions changed. Handlers that care
            ''' only about edits check Change (2) as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class Lod_TranUploadRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field holds the `Lod_TranUpload` row the change concerns. That table has no
            ''' relation to the paid-status table added after it.
            ''' </summary>
            Private eventRow As Lod_TranUploadRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor captures the row and action in the order given, and neither is
            ''' checked against the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As Lod_TranUploadRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As Lod_TranUploadRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' An Action of Nothing (0) has no bits set, so every flag test against it yields
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvGetAgentPaymentTrnDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The `pvGetAgentPaymentTrnData` row is held by this field and returned unchanged by
            ''' `Row`.
            ''' </summary>
            Private eventRow As pvGetAgentPaymentTrnDataRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' A Nothing row passed here is stored as is. A handler that dereferences `e.Row` must
            ''' expect that case when the caller passes it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvGetAgentPaymentTrnDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvGetAgentPaymentTrnDataRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The action stored at construction is returned as is, including any combination of
            ''' flags that was passed in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvGetLodTranUploadPaidStatusRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field holds the changed `pvGetLodTranUploadPaidStatus` row, set once by the
            ''' constructor.
            ''' </summary>
            Private eventRow As pvGetLodTranUploadPaidStatusRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Construction only copies the two arguments into fields; it has no other side effects
            ''' and raises nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvGetLodTranUploadPaidStatusRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvGetLodTranUploadPaidStatusRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' For a Delete (1), the row may already be unreadable in its current version. Checking
            ''' this property before touching `Row` avoids reading a deleted row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetAgentOvrPaymentDetailsRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The `spGetAgentOvrPaymentDetails` row the change concerns is held by this field and
            ''' is never reassigned.
            ''' </summary>
            Private eventRow As spGetAgentOvrPaymentDetailsRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The two arguments are stored as given. The constructor performs no copy or
            ''' validation of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetAgentOvrPaymentDetailsRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetAgentOvrPaymentDetailsRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A handler can distinguish a new row (Add, 16) from an edited one (Change, 2) by
            ''' testing this value alone, without inspecting the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field holds the changed `spGetTotalAgentOutstandingPmtByCommClass` row for the
            ''' lifetime of the args object.
            ''' </summary>
            Private eventRow As spGetTotalAgentOutstandingPmtByCommClassRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor simply records the row and action, in the same shape as the other
            ''' args classes here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetTotalAgentOutstandingPmtByCommClassRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetTotalAgentOutstandingPmtByCommClassRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' When a handler must respond both to edits and to committed changes, it tests both
            ''' bits. For example, with Action Commit (8), `Action And (DataRowAction.Change Or
            ''' DataRowAction.Commit)` gives 8 And 10 = 8, which is nonzero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateOvrAgentPaymentIDNFlagRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field holds the `spUpdateOvrAgentPaymentIDNFlag` row, from the last table
            ''' `InitClass` adds.
            ''' </summary>
            Private eventRow As spUpdateOvrAgentPaymentIDNFlagRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both values are fixed here. Nothing in the class lets them change afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateOvrAgentPaymentIDNFlagRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUpdateOvrAgentPaymentIDNFlagRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The action is read-only and returned exactly as supplied to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Each read returns the same stored value, so repeated checks within one
                    ' handler always agree.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
