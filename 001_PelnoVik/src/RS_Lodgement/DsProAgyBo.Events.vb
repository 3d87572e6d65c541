Option Strict Off
Option Explicit On

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        
        ''' <summary>
        ''' Handlers for _AgencyClosingDateHst row-change notifications take the sender as Object
        ''' and a table-specific event type as the second parameter. A handler written for another
        ''' table's event type cannot be bound to this delegate, even though the first parameter is
        ''' the same for every delegate declared here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgencyClosingDateHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgencyClosingDateHstRowChangeEvent)
        
        ''' <summary>
        ''' A Sub with this exact parameter list can be bound with AddressOf and detached with
        ''' RemoveHandler. While attached, the delegate holds a reference to the handler's target
        ''' object, so that object stays reachable as long as the event source does.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgencyProcessSequenceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgencyProcessSequenceCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' _AgentAccountHst is registered in InitClass next to _AgentAccountHstDetail. InitClass
        ''' declares no DataRelation between the two, so a handler that must update detail rows has
        ''' to find them by column values rather than by GetChildRows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAccountHstRowChangeEvent)
        
        ''' <summary>
        ''' Separate from the header delegate above. A component that watches both _AgentAccountHst
        ''' and _AgentAccountHstDetail needs two handlers, one per event type, because neither
        ''' delegate accepts the other's event argument.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAccountHstDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAccountHstDetailRowChangeEvent)
        
        ''' <summary>
        ''' Like every delegate here, this is multicast: several handlers combined on one event run
        ''' one after another in the order they were attached. An exception thrown by one handler
        ''' stops the later ones from running.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAssetClassCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAssetClassCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAttributeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' _AgentAttributeCodeCalsavo and _AgentAttributeCalsavo have separate delegate types and
        ''' separate tables. InitClass declares no relation between them, so a change in one table's
        ''' rows is not reflected in the other by this DataSet.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentAttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentAttributeCodeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentBaseRateChartCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentBaseRateChartCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Rows of _AgentCalsavo carry qAgentCode as the primary key, defined in that table's
        ''' InitClass below. A handler that changes qAgentCode to a value another row already holds
        ''' causes a ConstraintException while EnforceConstraints is True.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentCampaignCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentCampaignCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' _AgentChargeCodeCalsavo is the parent side of the only relation that involves charge
        ''' codes. Its qChargeCode values are what child rows in _AgentTrailerCommCalsavo look up
        ''' through ThChargeCode.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentChargeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentChargeCodeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentComCategoryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentComCategoryCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentCommChartCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentCommChartCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' As with the other delegates, a handler returns nothing. Any outcome it needs to report
        ''' must go through the event argument or shared state, not a return value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentFundHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentFundHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentLendingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentLendingHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentLendingTaggingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentLendingTaggingCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentLicenseInfoCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentLicenseInfoCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentMasterHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentMasterHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentMasterSpecialCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentMasterSpecialCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentMiscCommTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentMiscCommTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentOthCodeMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentOthCodeMapCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentOverrideHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentOverrideHistoryRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentPaymentTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentPaymentTrnRowChangeEvent)
        
        ''' <summary>
        ''' _AgentTrailerCommCalsavo is the child side of the charge-code relation. The relation
        ''' creates no constraint, so the table accepts rows whose ThChargeCode has no matching
        ''' parent, and a handler here sees such rows without any error.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentTrailerCommCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentTrailerCommCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentTrailerHstRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentTrailerHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _AgentUTFTrailerCommCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _AgentUTFTrailerCommCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Lod_CovenantBreakdown rows link to Lod_Covenants through CovenantCode. That link is for
        ''' navigation only, so breakdown rows can be added before, or without, their covenant row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_CovenantBreakdownRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_CovenantBreakdownRowChangeEvent)
        
        ''' <summary>
        ''' Lod_Covenants sits in the middle of a chain. It is the parent of breakdown and
        ''' advisor-mapping rows by CovenantCode, and the child of Lod_HORetentionContractCalsavo by
        ''' ContractId.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_CovenantsRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_CovenantsRowChangeEvent)
        
        ''' <summary>
        ''' Lod_CovenantsAdvisorRefMapping is the second child of Lod_Covenants on the same
        ''' CovenantCode column, alongside Lod_CovenantBreakdown.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_CovenantsAdvisorRefMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_CovenantsAdvisorRefMappingRowChangeEvent)
        
        ''' <summary>
        ''' Lod_HORetentionContractCalsavo heads the covenant chain. A contract row reaches its
        ''' covenants through the ContractId relation, and each covenant reaches its breakdown and
        ''' mapping rows in turn.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_HORetentionContractCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_HORetentionContractCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Lod_Main has no DataRelation in InitClass, so its rows stand alone within this DataSet.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_MainRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_MainRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub Lod_TranUploadRowChangeEventHandler(ByVal sender As Object, ByVal e As Lod_TranUploadRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetAgentMasterHstViewRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetAgentMasterHstViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetTranAgentCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetTranAgentCodeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvAgencyClosingDateHstSortDescRowChangeEventHandler(ByVal sender As Object, ByVal e As pvAgencyClosingDateHstSortDescRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvGetAgentPaymentTrnDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pvGetAgentPaymentTrnDataRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvGetLodTranUploadPaidStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pvGetLodTranUploadPaidStatusRowChangeEvent)
        
        ''' <summary>
        ''' sp_ChangeAgentCode has its own table and delegate, separate from _AgentCalsavo.
        ''' InitClass declares no relation from it to _AgentCalsavo, so handlers on one table are
        ''' not triggered by changes in the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_ChangeAgentCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_ChangeAgentCodeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CreateAgentPairRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CreateAgentPairRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenAgentAccountHistRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenAgentAccountHistRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentLendingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentLendingHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentOverridingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentOverridingHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentTrailerHistRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentTrailerHistRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateAgentUTFTrailerHistRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateAgentUTFTrailerHistRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetAgentListing_OverrideHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAgentListing_OverrideHistoryRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetAgentListing_TranDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAgentListing_TranDetailsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetAgentListing_TranDetails_TrailerRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetAgentListing_TranDetails_TrailerRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetPaymentFileViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPaymentFileViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetPaymentViewRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPaymentViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RollAgentCommRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RollAgentCommRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spArchiveAgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As spArchiveAgentAccountHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCalcAgentBaseCommRowChangeEventHandler(ByVal sender As Object, ByVal e As spCalcAgentBaseCommRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spCalcCapitalInjSalesChargeRowChangeEventHandler(ByVal sender As Object, ByVal e As spCalcCapitalInjSalesChargeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentAccountCommDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentAccountCommDetailsRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentAccountCommSumRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentAccountCommSumRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentAssetClassByAgentRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentAssetClassByAgentRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentListingRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentListingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetAgentOvrPaymentDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetAgentOvrPaymentDetailsRowChangeEvent)
        
        ''' <summary>
        ''' The spGetTotalAgentOutstandingPmtByCommClass table whose rows this delegate covers
        ''' exposes PayFlag, SelectFlag, PaymentStatus, qAgentCode, AgentName and qAgencyCode
        ''' through the typed column properties at the end of this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetTotalAgentOutstandingPmtByCommClassRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetTotalAgentOutstandingPmtByCommClassRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spReCalcAgentBaseCommTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As spReCalcAgentBaseCommTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUpdateOvrAgentPaymentIDNFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As spUpdateOvrAgentPaymentIDNFlagRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_AgentAccountHstRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AgentAccountHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_AgentOverrideHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AgentOverrideHistoryRowChangeEvent)
        
        ''' <summary>
        ''' v_AgentTrailerHst and _AgentTrailerHst are distinct tables with distinct delegate types,
        ''' so a handler bound to one never fires for rows of the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub v_AgentTrailerHstRowChangeEventHandler(ByVal sender As Object, ByVal e As v_AgentTrailerHstRowChangeEvent)
        
        ''' <summary>
        ''' Configures the DataSet's XML and serialization settings, creates every typed table and
        ''' registers it in Tables, and only then adds the relations. The order is required: each
        ''' DataRelation refers to columns of tables that must already belong to this DataSet, and
        ''' Relations.Add throws otherwise. Tables keeps insertion order, so _AgencyClosingDateHst
        ''' is Tables(0), _AgencyProcessSequenceCalsavo is Tables(1), and so on. Code that reads
        ''' tables by index depends on this sequence. The debugger attribute makes Just My Code step
        ''' over this method by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' DataSetName becomes the root element name when the DataSet is written with WriteXml
            ' or GetXml. Renaming it changes the XML that any reader of that output expects.
            Me.DataSetName = "DsProAgyBo"
            ' With an empty prefix, elements are written without a namespace prefix, qualified
            ' only by the namespace set on the next line.
            Me.Prefix = ""
            ' Tables take this namespace unless they set their own. The table copy constructor
            ' further down compares against it and overrides only when the source table's
            ' namespace differs.
            Me.Namespace = "http://tempuri.org/DsProAgyBo.xsd"
            ' With constraints enforced, unique and not-null rules are checked as rows are added
            ' or changed. For example, adding an _AgentCalsavo row whose qAgentCode already exists
            ' throws ConstraintException. If this is set to False for a bulk load and later back
            ' to True, every row is re-validated, and one violation throws. The relations below
            ' create no constraints, so they are unaffected by this flag.
            Me.EnforceConstraints = true
            ' IncludeSchema makes serialized output carry the full table and column schema, so a
            ' deserialized copy rebuilds its structure from the stream itself.
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            ' Each table is stored in a field for typed access and also added to the base Tables
            ' collection. Only tables in Tables take part in XML output, serialization and
            ' relations; a relation that names a table not added here throws when added.
            Me.table_AgencyClosingDateHst = New _AgencyClosingDateHstDataTable()
            MyBase.Tables.Add(Me.table_AgencyClosingDateHst)
            ' Each table's constructor runs before the Tables.Add call that follows it, so a
            ' table's columns already exist by the time the DataSet takes ownership.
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
            ' Tables are added in a mixed order rather than grouped by kind, and that order is
            ' what Tables indexes reflect. Inserting a new table in the middle shifts the index of
            ' every table after it.
            Me.tablespCalcAgentBaseComm = New spCalcAgentBaseCommDataTable()
            MyBase.Tables.Add(Me.tablespCalcAgentBaseComm)
            Me.table_AgentPaymentTrn = New _AgentPaymentTrnDataTable()
            MyBase.Tables.Add(Me.table_AgentPaymentTrn)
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
            ' _AgentTrailerCommCalsavo is created before _AgentChargeCodeCalsavo's relation is
            ' built further down. Both tables must be present before the charge-code relation is
            ' added, and at this point they are.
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
            ' Lod_Main is added here, ahead of the covenant tables that the ContractId and
            ' CovenantCode relations use.
            Me.tableLod_Main = New Lod_MainDataTable()
            MyBase.Tables.Add(Me.tableLod_Main)
            Me.table_AgentComCategoryCalsavo = New _AgentComCategoryCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentComCategoryCalsavo)
            ' Lod_Covenants, Lod_CovenantBreakdown, Lod_CovenantsAdvisorRefMapping and
            ' Lod_HORetentionContractCalsavo must all be in Tables before the three covenant
            ' relations at the end of this method; each is added in the lines that follow.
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
            ' _AgentMasterHst and the pGetAgentMasterHstView table added later are separate
            ' tables. InitClass links them with no relation.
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
            ' The three v_ tables are added consecutively, ahead of the _AgentAccountHst,
            ' _AgentAccountHstDetail and _AgentOverrideHistory tables that follow.
            Me.tablev_AgentAccountHst = New v_AgentAccountHstDataTable()
            MyBase.Tables.Add(Me.tablev_AgentAccountHst)
            Me.tablev_AgentOverrideHistory = New v_AgentOverrideHistoryDataTable()
            MyBase.Tables.Add(Me.tablev_AgentOverrideHistory)
            Me.tablev_AgentTrailerHst = New v_AgentTrailerHstDataTable()
            MyBase.Tables.Add(Me.tablev_AgentTrailerHst)
            ' _AgentAccountHst and _AgentAccountHstDetail are added back to back. InitClass
            ' declares no DataRelation between them, so detail rows must be matched to header rows
            ' by comparing column values.
            Me.table_AgentAccountHst = New _AgentAccountHstDataTable()
            MyBase.Tables.Add(Me.table_AgentAccountHst)
            Me.table_AgentAccountHstDetail = New _AgentAccountHstDetailDataTable()
            MyBase.Tables.Add(Me.table_AgentAccountHstDetail)
            Me.table_AgentOverrideHistory = New _AgentOverrideHistoryDataTable()
            MyBase.Tables.Add(Me.table_AgentOverrideHistory)
            ' _AgentCalsavo's own InitClass, below, makes qAgentCode its primary key. With
            ' EnforceConstraints set to True above, duplicate agent codes in this table are
            ' rejected.
            Me.table_AgentCalsavo = New _AgentCalsavoDataTable()
            MyBase.Tables.Add(Me.table_AgentCalsavo)
            ' This table is built through its public constructor, which sets the table name and
            ' runs the table's own initialisation between BeginInit and EndInit before the DataSet
            ' takes ownership.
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
            MyBase.Tables.Add(Me.tablespUpdateOvrAgentPaymentIDNFlag)
            ' Links parent _AgentChargeCodeCalsavo.qChargeCode to child
            ' _AgentTrailerCommCalsavo.ThChargeCode. The last argument, False, stops the relation
            ' from creating a UniqueConstraint on the parent or a ForeignKeyConstraint on the
            ' child. As a result, orphan children and duplicate parent codes are not rejected, and
            ' deleting a parent does not cascade. The relation serves navigation only:
            ' GetParentRow returns Nothing when no parent matches, and GetChildRows returns an
            ' empty array when no child matches.
            Me.relationFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo = New Global.System.Data.DataRelation("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo", New Global.System.Data.DataColumn() {Me.table_AgentChargeCodeCalsavo.qChargeCodeColumn}, New Global.System.Data.DataColumn() {Me.table_AgentTrailerCommCalsavo.ThChargeCodeColumn}, false)
            ' Relations.Add checks that both tables belong to this DataSet and that the parent and
            ' child columns have matching data types. A type mismatch throws
            ' InvalidConstraintException.
            Me.Relations.Add(Me.relationFK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo)
            ' Lod_Covenants.CovenantCode is the parent for two relations, this one and the
            ' advisor-mapping one below. A covenant row reaches its breakdown rows and its mapping
            ' rows through separate GetChildRows calls, one per relation.
            Me.relationfk_Lod_CovenantBreakdown_CovenantCode = New Global.System.Data.DataRelation("fk_Lod_CovenantBreakdown_CovenantCode", New Global.System.Data.DataColumn() {Me.tableLod_Covenants.CovenantCodeColumn}, New Global.System.Data.DataColumn() {Me.tableLod_CovenantBreakdown.CovenantCodeColumn}, false)
            Me.Relations.Add(Me.relationfk_Lod_CovenantBreakdown_CovenantCode)
            ' This relation uses the same parent column as the breakdown relation. For example, a
            ' covenant row with CovenantCode "C1" returns the breakdown rows and the mapping rows
            ' whose CovenantCode is "C1", each through its own relation object.
            Me.relationfk_Lod_CovenantsAdvisorRefMapping_CovenantCode = New Global.System.Data.DataRelation("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode", New Global.System.Data.DataColumn() {Me.tableLod_Covenants.CovenantCodeColumn}, New Global.System.Data.DataColumn() {Me.tableLod_CovenantsAdvisorRefMapping.CovenantCodeColumn}, false)
            Me.Relations.Add(Me.relationfk_Lod_CovenantsAdvisorRefMapping_CovenantCode)
            ' Here Lod_Covenants is the child, keyed by ContractId to
            ' Lod_HORetentionContractCalsavo. This gives two-level navigation: a contract row's
            ' GetChildRows returns its covenants, and each covenant's GetChildRows returns its
            ' breakdown rows.
            Me.relationfk_Lod_Covenants_ContractId = New Global.System.Data.DataRelation("fk_Lod_Covenants_ContractId", New Global.System.Data.DataColumn() {Me.tableLod_HORetentionContractCalsavo.ContractIdColumn}, New Global.System.Data.DataColumn() {Me.tableLod_Covenants.ContractIdColumn}, false)
            ' This is the last relation, and like the others it creates no constraints. The
            ' covenant chain therefore accepts rows in any insertion order, for example breakdown
            ' rows before their covenant.
            Me.Relations.Add(Me.relationfk_Lod_Covenants_ContractId)
        End Sub
        
        Partial Public Class _AgentCalsavoDataTable
            
            ''' <summary>
            ''' Builds the _AgentCalsavo schema in two passes: first it creates and adds every
            ''' column, then it sets the primary key and the per-column rules. Rules have to come
            ''' after the columns exist, because both the constraint and the property setters act on
            ''' column objects that are already in Columns. The order in which columns are added
            ''' fixes their positions in each row's ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The arguments are the column name, data type, Nothing for the expression, and
                ' Element. Nothing means the column stores values instead of computing them, and
                ' Element writes the value as a child XML element rather than as an attribute.
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnqAgentType = New Global.System.Data.DataColumn("qAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentType)
                Me.columnqAgencyCode = New Global.System.Data.DataColumn("qAgencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgencyCode)
                Me.columnqBranchCode = New Global.System.Data.DataColumn("qBranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBranchCode)
                Me.columnqAccessAgent = New Global.System.Data.DataColumn("qAccessAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAccessAgent)
                Me.columnqAgentGroup = New Global.System.Data.DataColumn("qAgentGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentGroup)
                Me.columnSalutation = New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalutation)
                Me.columnAgentName = New Global.System.Data.DataColumn("AgentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                ' StartDate, TerminationDate, DOB, GSTRegDate and KeyInDate are Date columns. They
                ' have no default value, so a row from NewRow holds DBNull in them until the
                ' caller assigns a value.
                Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartDate)
                Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerminationDate)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnReferralType = New Global.System.Data.DataColumn("ReferralType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferralType)
                Me.columnLeader = New Global.System.Data.DataColumn("Leader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLeader)
                Me.columnIncorporationNo = New Global.System.Data.DataColumn("IncorporationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncorporationNo)
                Me.columnIndTINNo = New Global.System.Data.DataColumn("IndTINNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIndTINNo)
                Me.columnCompTINNo = New Global.System.Data.DataColumn("CompTINNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCompTINNo)
                Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContactPerson)
                Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDesignation)
                Me.columnEmployerName = New Global.System.Data.DataColumn("EmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerName)
                Me.columnEmployerBusinessAddress = New Global.System.Data.DataColumn("EmployerBusinessAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress)
                Me.columnEmployerBusinessAddress2 = New Global.System.Data.DataColumn("EmployerBusinessAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress2)
                Me.columnEmployerBusinessAddress3 = New Global.System.Data.DataColumn("EmployerBusinessAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress3)
                Me.columnEmployerBusinessAddress4 = New Global.System.Data.DataColumn("EmployerBusinessAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerBusinessAddress4)
                Me.columnEmployerContact = New Global.System.Data.DataColumn("EmployerContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmployerContact)
                Me.columnICNumber = New Global.System.Data.DataColumn("ICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNumber)
                Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOB)
                Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRace)
                ' Bumi is the only Boolean column. Because it is declared not-null further down, a
                ' new row must set it to True or False explicitly before it can be added.
                Me.columnBumi = New Global.System.Data.DataColumn("Bumi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBumi)
                Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSex)
                Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFax)
                Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMobile)
                Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnSecContactPerson = New Global.System.Data.DataColumn("SecContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecContactPerson)
                Me.columnSecDesignation = New Global.System.Data.DataColumn("SecDesignation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesignation)
                Me.columnSecICNumber = New Global.System.Data.DataColumn("SecICNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecICNumber)
                Me.columnSecTel = New Global.System.Data.DataColumn("SecTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecTel)
                Me.columnSecMobile = New Global.System.Data.DataColumn("SecMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecMobile)
                Me.columnSecEmail = New Global.System.Data.DataColumn("SecEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecEmail)
                Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnMailAddress = New Global.System.Data.DataColumn("MailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress)
                Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress2)
                Me.columnAddress3 = New Global.System.Data.DataColumn("Address3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress3)
                Me.columnAddress4 = New Global.System.Data.DataColumn("Address4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress4)
                Me.columnAddress5 = New Global.System.Data.DataColumn("Address5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress5)
                Me.columnMailAddress2 = New Global.System.Data.DataColumn("MailAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress2)
                Me.columnMailAddress3 = New Global.System.Data.DataColumn("MailAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress3)
                Me.columnMailAddress4 = New Global.System.Data.DataColumn("MailAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress4)
                Me.columnMailAddress5 = New Global.System.Data.DataColumn("MailAddress5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailAddress5)
                Me.columnRecruiter = New Global.System.Data.DataColumn("Recruiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecruiter)
                Me.columnUpline = New Global.System.Data.DataColumn("Upline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpline)
                ' Rank is Int32, and TrailerFlag is Int16. A value outside Int16's range, such as
                ' 40000 (the maximum is 32767), cannot be converted when assigned to TrailerFlag
                ' and is rejected.
                Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                Me.columnTrailerFlag = New Global.System.Data.DataColumn("TrailerFlag", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFlag)
                Me.columnBankAccount1 = New Global.System.Data.DataColumn("BankAccount1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount1)
                Me.columnBankAccount2 = New Global.System.Data.DataColumn("BankAccount2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccount2)
                Me.columnGSTRegNo = New Global.System.Data.DataColumn("GSTRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegNo)
                Me.columnGSTRegDate = New Global.System.Data.DataColumn("GSTRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRegDate)
                ' CrSettlementLag and FXSource are Int32, while SuspendPaymentFlag and
                ' WithholdingTaxFlag are Int16. The flag columns therefore take narrower values
                ' than the other numeric columns.
                Me.columnCrSettlementLag = New Global.System.Data.DataColumn("CrSettlementLag", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrSettlementLag)
                Me.columnSubAgentType = New Global.System.Data.DataColumn("SubAgentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentType)
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                Me.columnSuspendPaymentFlag = New Global.System.Data.DataColumn("SuspendPaymentFlag", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSuspendPaymentFlag)
                Me.columnWithholdingTaxFlag = New Global.System.Data.DataColumn("WithholdingTaxFlag", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWithholdingTaxFlag)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The True argument makes this UniqueConstraint the table's primary key. That
                ' enables Rows.Find with an agent code, and with EnforceConstraints on, a second
                ' row with the same qAgentCode throws ConstraintException. The constraint can be
                ' looked up by the name "Constraint1".
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode}, true))
                ' Primary-key columns cannot hold DBNull. Each agent row must have a code before
                ' Rows.Add.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.Unique = true
                ' String columns reject longer values. For example, qAgentCode takes up to 15
                ' characters, so a 16-character code is refused when assigned.
                Me.columnqAgentCode.MaxLength = 15
                ' From here on, AllowDBNull is set to False. Because no column sets a
                ' DefaultValue, every column of a NewRow starts as DBNull and must be filled
                ' before Rows.Add, or NoNullAllowedException is thrown. When filling from a
                ' database, a NULL in any of these columns makes constraint checking fail with
                ' ConstraintException.
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnqAgentType.AllowDBNull = false
                Me.columnqAgentType.MaxLength = 9
                Me.columnqAgencyCode.AllowDBNull = false
                Me.columnqAgencyCode.MaxLength = 50
                Me.columnqBranchCode.AllowDBNull = false
                Me.columnqBranchCode.MaxLength = 50
                Me.columnqAccessAgent.AllowDBNull = false
                Me.columnqAccessAgent.MaxLength = 15
                Me.columnqAgentGroup.AllowDBNull = false
                Me.columnqAgentGroup.MaxLength = 15
                Me.columnSalutation.AllowDBNull = false
                Me.columnSalutation.MaxLength = 10
                Me.columnAgentName.AllowDBNull = false
                Me.columnAgentName.MaxLength = 150
                ' The Date, Boolean and numeric columns get only the not-null rule. MaxLength
                ' applies to string columns alone, so no length is set for them.
                Me.columnStartDate.AllowDBNull = false
                Me.columnTerminationDate.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds a single character. For example, "A" is accepted and "AB" is
                ' refused. Race and Sex further down use the same one-character limit.
                Me.columnStatus.MaxLength = 1
                Me.columnReferralType.AllowDBNull = false
                Me.columnReferralType.MaxLength = 50
                Me.columnLeader.AllowDBNull = false
                ' Leader allows up to 3 characters, a different limit from the 15 used for
                ' agent-code columns such as Recruiter and Upline.
                Me.columnLeader.MaxLength = 3
                Me.columnIncorporationNo.AllowDBNull = false
                Me.columnIncorporationNo.MaxLength = 20
                Me.columnIndTINNo.AllowDBNull = false
                Me.columnIndTINNo.MaxLength = 20
                Me.columnCompTINNo.AllowDBNull = false
                Me.columnCompTINNo.MaxLength = 20
                Me.columnContactPerson.AllowDBNull = false
                Me.columnContactPerson.MaxLength = 100
                Me.columnDesignation.AllowDBNull = false
                Me.columnDesignation.MaxLength = 100
                Me.columnEmployerName.AllowDBNull = false
                Me.columnEmployerName.MaxLength = 150
                Me.columnEmployerBusinessAddress.AllowDBNull = false
                Me.columnEmployerBusinessAddress.MaxLength = 250
                Me.columnEmployerBusinessAddress2.AllowDBNull = false
                Me.columnEmployerBusinessAddress2.MaxLength = 250
                Me.columnEmployerBusinessAddress3.AllowDBNull = false
                Me.columnEmployerBusinessAddress3.MaxLength = 250
                Me.columnEmployerBusinessAddress4.AllowDBNull = false
                Me.columnEmployerBusinessAddress4.MaxLength = 250
                Me.columnEmployerContact.AllowDBNull = false
                Me.columnEmployerContact.MaxLength = 15
                Me.columnICNumber.AllowDBNull = false
                Me.columnICNumber.MaxLength = 15
                Me.columnDOB.AllowDBNull = false
                Me.columnRace.AllowDBNull = false
                Me.columnRace.MaxLength = 1
                ' Bumi has no length rule, only not-null, so DBNull is the one value it rejects.
                Me.columnBumi.AllowDBNull = false
                Me.columnSex.AllowDBNull = false
                Me.columnSex.MaxLength = 1
                Me.columnFax.AllowDBNull = false
                Me.columnFax.MaxLength = 20
                Me.columnTel.AllowDBNull = false
                ' Tel, Mobile, SecTel and SecMobile allow 64 characters, while Fax and
                ' EmployerContact are capped lower at 20 and 15. A number that fits one contact
                ' column may be refused by another.
                Me.columnTel.MaxLength = 64
                Me.columnMobile.AllowDBNull = false
                Me.columnMobile.MaxLength = 64
                Me.columnEmail.AllowDBNull = false
                Me.columnEmail.MaxLength = 50
                Me.columnSecContactPerson.AllowDBNull = false
                Me.columnSecContactPerson.MaxLength = 100
                Me.columnSecDesignation.AllowDBNull = false
                Me.columnSecDesignation.MaxLength = 100
                Me.columnSecICNumber.AllowDBNull = false
                Me.columnSecICNumber.MaxLength = 15
                Me.columnSecTel.AllowDBNull = false
                Me.columnSecTel.MaxLength = 64
                Me.columnSecMobile.AllowDBNull = false
                Me.columnSecMobile.MaxLength = 64
                Me.columnSecEmail.AllowDBNull = false
                Me.columnSecEmail.MaxLength = 50
                Me.columnAddress.AllowDBNull = false
                ' All five Address lines, all five MailAddress lines, and the four
                ' EmployerBusinessAddress lines share the 250-character limit and are all
                ' not-null. An unused line must still be set to a non-null value, such as an empty
                ' string, before the row is added.
                Me.columnAddress.MaxLength = 250
                Me.columnMailAddress.AllowDBNull = false
                Me.columnMailAddress.MaxLength = 250
                Me.columnAddress2.AllowDBNull = false
                Me.columnAddress2.MaxLength = 250
                Me.columnAddress3.AllowDBNull = false
                Me.columnAddress3.MaxLength = 250
                Me.columnAddress4.AllowDBNull = false
                Me.columnAddress4.MaxLength = 250
                Me.columnAddress5.AllowDBNull = false
                Me.columnAddress5.MaxLength = 250
                Me.columnMailAddress2.AllowDBNull = false
                Me.columnMailAddress2.MaxLength = 250
                Me.columnMailAddress3.AllowDBNull = false
                Me.columnMailAddress3.MaxLength = 250
                Me.columnMailAddress4.AllowDBNull = false
                Me.columnMailAddress4.MaxLength = 250
                Me.columnMailAddress5.AllowDBNull = false
                Me.columnMailAddress5.MaxLength = 250
                Me.columnRecruiter.AllowDBNull = false
                Me.columnRecruiter.MaxLength = 15
                Me.columnUpline.AllowDBNull = false
                Me.columnUpline.MaxLength = 15
                ' Rank and TrailerFlag are numeric not-null columns. A new row must give each a
                ' number explicitly, since DBNull is refused.
                Me.columnRank.AllowDBNull = false
                Me.columnTrailerFlag.AllowDBNull = false
                Me.columnBankAccount1.AllowDBNull = false
                Me.columnBankAccount1.MaxLength = 20
                Me.columnBankAccount2.AllowDBNull = false
                Me.columnBankAccount2.MaxLength = 20
                Me.columnGSTRegNo.AllowDBNull = false
                Me.columnGSTRegNo.MaxLength = 50
                Me.columnGSTRegDate.AllowDBNull = false
                Me.columnCrSettlementLag.AllowDBNull = false
                Me.columnSubAgentType.AllowDBNull = false
                Me.columnSubAgentType.MaxLength = 9
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID allows 5 characters, the shortest limit among the code columns in
                ' this table.
                Me.columnqCompanyID.MaxLength = 5
                Me.columnFXSource.AllowDBNull = false
                Me.columnSuspendPaymentFlag.AllowDBNull = false
                Me.columnWithholdingTaxFlag.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' This is the final rule for this table, completing the not-null requirement on
                ' every column declared above.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
        End Class
        
        Partial Public Class spGetTotalAgentOutstandingPmtByCommClassDataTable
            
            ''' <summary>
            ''' The public constructor sets the table name first, then builds the columns inside a
            ''' BeginInit/EndInit pair, so any deferred initialisation completes at EndInit before
            ''' the table is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is the key the table is stored under in a DataSet's Tables collection
                ' and the element name used for its rows in XML.
                Me.TableName = "spGetTotalAgentOutstandingPmtByCommClass"
                ' InitClass runs only between BeginInit and EndInit. Calling InitClass outside
                ' this pair would bypass the deferred-initialisation handling that EndInit
                ' completes.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a table with the same table-level settings as another DataTable. It does not
            ''' create columns or copy rows; only the name, case sensitivity, locale, namespace,
            ''' prefix and capacity are taken over. The source table must belong to a DataSet,
            ''' because its settings are compared against table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table overrides its DataSet's
                ' setting. Otherwise this table keeps inheriting the value from whatever DataSet
                ' it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, the culture name, so two separate
                ' culture objects for the same name count as equal and nothing is overridden.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule as case sensitivity and locale: it is copied
                ' only when the source table departs from its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is read back. The base constructor restores the table
            ''' from the serialized data, and then InitVars runs instead of InitClass, so no columns
            ''' are created a second time here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the PayFlag DataColumn object itself, so a caller can index a row with this
            ''' column rather than with the string "PayFlag" and avoid a lookup by name. It returns
            ''' whatever the field holds and computes nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayFlag
                End Get
            End Property
            
            ''' <summary>
            ''' SelectFlag is exposed the same way as PayFlag. Code that reads both flags gets each
            ''' column object through its own property, not by position in Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SelectFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSelectFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Passing the PaymentStatus column object to a DataRow indexer reads and writes the
            ''' value without a string name lookup, so a typo in a column name cannot occur at the
            ''' call site.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentStatus
                End Get
            End Property
            
            ''' <summary>
            ''' The qAgentCode column of this table is separate from _AgentCalsavo's qAgentCode. No
            ''' relation in InitClass joins the two, so matching rows across them has to be done by
            ''' comparing values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' AgentName here is this table's own column, and the property returns that column
            ''' object for typed access to each row's agent name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentName
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last typed column accessor in the class. Like the others, it returns the
            ''' qAgencyCode column object held in its field, with no lookup or computation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgencyCode
                End Get
            End Property
        End Class
    End Class
End Namespace
