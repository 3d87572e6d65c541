' Exposes the tables of the DsProAgyBo dataset, a subclass of System.Data.DataSet, through
' read-only properties, each typed as its own table class. Every property here has only a getter,
' and that getter returns one private field holding a table object. Callers therefore get the same
' table instance on each read and change its rows in place. None of these getters loads, creates,
' refreshes or checks anything, and a field that was never assigned reads as Nothing. Option
' Strict Off allows late binding and implicit narrowing conversions in the class, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        ''' <summary>
        ''' Every table property carries the same four attributes. The debugger treats the getter as
        ''' non-user code, and the property is hidden from the designer's property grid. Designer
        ''' serialization writes out the table's contents rather than assigning the property, which
        ''' it could not do anyway because there is no setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentPaymentTrn() As _AgentPaymentTrnDataTable
            Get
                ' The field is returned as it stands, with no lazy creation. If it was never
                ' assigned, the language default makes this return Nothing, so callers must not
                ' use the result before the field is set.
                Return Me.table_AgentPaymentTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Because the property is ReadOnly, a caller cannot put another table in its place. Any
        ''' change to LorvoVexPaymentSettlementTrn data has to go through the rows of the table
        ''' object returned here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexPaymentSettlementTrn() As LorvoVexPaymentSettlementTrnDataTable
            Get
                ' Returning the field reference means two reads of this property give the same
                ' object, so rows added through one reference are visible through the other.
                Return Me.tableLorvoVexPaymentSettlementTrn
            End Get
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCode means that when Just My Code is enabled, stepping into a read of
        ''' this property passes straight through the getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentChargeCodeCalsavo() As _AgentChargeCodeCalsavoDataTable
            Get
                ' The return type is the table's own class, so callers reach its members straight
                ' from this property without a cast.
                Return Me.table_AgentChargeCodeCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this table out of the designer's property grid. Code reaches it
        ''' by this property name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spCalcCapitalInjSalesCharge() As spCalcCapitalInjSalesChargeDataTable
            Get
                ' No query runs here and nothing is refreshed. The table comes back holding
                ' whatever rows it had at the moment of the call.
                Return Me.tablespCalcCapitalInjSalesCharge
            End Get
        End Property
        
        ''' <summary>
        ''' DesignerSerializationVisibility.Content fits a getter-only property. The serializer
        ''' keeps the existing table object and writes out what is inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentCampaignCalsavo() As _AgentCampaignCalsavoDataTable
            Get
                ' Reading this property costs only a field read, so repeated reads in a loop do no
                ' extra work and need no local caching for speed.
                Return Me.table_AgentCampaignCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' The name pvAgencyClosingDateHstSortDesc is used as it stands. The property returns its
        ''' own table and applies no sorting or filtering of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvAgencyClosingDateHstSortDesc() As pvAgencyClosingDateHstSortDescDataTable
            Get
                ' Any ordering the rows have comes from how they were put into the table. This
                ' getter does not reorder them.
                Return Me.tablepvAgencyClosingDateHstSortDesc
            End Get
        End Property
        
        ''' <summary>
        ''' The getter takes no lock. Code that writes to the returned table from more than one
        ''' thread has to synchronize itself, because DataTable does not do so for writers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spReCalcAgentBaseCommTrn() As spReCalcAgentBaseCommTrnDataTable
            Get
                ' Each field's name is the property name with a "table" prefix, and the getter
                ' reads that field by name. Renaming one without the other stops the class
                ' compiling.
                Return Me.tablespReCalcAgentBaseCommTrn
            End Get
        End Property
        
        ''' <summary>
        ''' This property is part of the dataset's public surface. Renaming or removing it breaks
        ''' every caller that reaches the table through this name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentTrailerCommCalsavo() As _AgentTrailerCommCalsavoDataTable
            Get
                ' Changes made through the returned table, such as adding, editing or deleting
                ' rows, are made to the table this dataset holds, not to a copy.
                Return Me.table_AgentTrailerCommCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' sp_GenerateAgentUTFTrailerHist has a field separate from _AgentUTFTrailerCommCalsavo and
        ''' from the trailer history tables. None of these getters reads another's field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentUTFTrailerHist() As sp_GenerateAgentUTFTrailerHistDataTable
            Get
                ' The same object comes back on every call, so a caller holding an earlier
                ' reference sees the same rows as a caller reading the property now.
                Return Me.tablesp_GenerateAgentUTFTrailerHist
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentFundHst follows the same getter-only pattern. Its table can be emptied or filled
        ''' through the returned object, but the property cannot be pointed at a different table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentFundHst() As _AgentFundHstDataTable
            Get
                ' The field is returned unchanged, so the table's state, including any pending row
                ' changes, passes straight to the caller.
                Return Me.table_AgentFundHst
            End Get
        End Property
        
        ''' <summary>
        ''' pGetTranAgentCode and sp_ChangeAgentCode below each return their own table. Reading one
        ''' has no effect on the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pGetTranAgentCode() As pGetTranAgentCodeDataTable
            Get
                ' The getter has no side effects, so reading it in a debugger watch or a log
                ' statement leaves the dataset unchanged.
                Return Me.tablepGetTranAgentCode
            End Get
        End Property
        
        ''' <summary>
        ''' sp_ChangeAgentCode is read-only like the rest. The table it exposes is changed only
        ''' through its rows, never by assignment to the property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_ChangeAgentCode() As sp_ChangeAgentCodeDataTable
            Get
                ' The returned table is a live reference. Modifying its row collection while
                ' enumerating that same collection raises an exception from the collection, not
                ' from this getter.
                Return Me.tablesp_ChangeAgentCode
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentLicenseInfoCalsavo follows the same four-attribute pattern as the properties
        ''' above. Nothing here makes it differ from them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentLicenseInfoCalsavo() As _AgentLicenseInfoCalsavoDataTable
            Get
                ' If this field is Nothing, the property passes Nothing to the caller instead of
                ' raising an error here, so the failure shows up at the caller's first use of it.
                Return Me.table_AgentLicenseInfoCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentAttributeCodeCalsavo() As _AgentAttributeCodeCalsavoDataTable
            Get
                ' Like _AgentAttributeCalsavo further down, this is its own property with its own
                ' field. The getters set up no link between the two tables.
                Return Me.table_AgentAttributeCodeCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' spGetAgentListing is separate from the sp_GetAgentListing_TranDetails, _Trailer and
        ''' _OverrideHistory properties further down. Each of the four returns its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentListing() As spGetAgentListingDataTable
            Get
                ' The getter neither filters nor copies rows. A caller that needs a detached
                ' snapshot has to make one from the returned table.
                Return Me.tablespGetAgentListing
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentLendingHst and sp_GenerateAgentLendingHst below return different fields. Filling
        ''' one table does not put rows in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentLendingHst() As _AgentLendingHstDataTable
            Get
                ' The same table reference is handed to every caller, so two parts of the program
                ' that both hold it share one set of rows.
                Return Me.table_AgentLendingHst
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from the designer grid like its neighbours, this table is still fully reachable
        ''' in code by this name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GenerateAgentLendingHst() As sp_GenerateAgentLendingHstDataTable
            Get
                ' The field is returned unchanged, so the caller sees whatever rows were last
                ' placed in this table.
                Return Me.tablesp_GenerateAgentLendingHst
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentTrailerHst has a field separate from v_AgentTrailerHst further down. Neither
        ''' getter copies rows into the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentTrailerHst() As _AgentTrailerHstDataTable
            Get
                ' The getter returns the field directly and raises nothing itself, so Nothing
                ' reaches the caller unchanged if the field is unset.
                Return Me.table_AgentTrailerHst
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentAssetClassCalsavo and spGetAgentAssetClassByAgent below expose two different
        ''' tables. Neither getter reads the other's field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentAssetClassCalsavo() As _AgentAssetClassCalsavoDataTable
            Get
                ' Rows edited through this reference change the dataset's own table. There is no
                ' intermediate copy to commit.
                Return Me.table_AgentAssetClassCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentOthCodeMapCalsavo keeps the read-only pattern, so only the contents of its table
        ''' can change, not which table the property returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentOthCodeMapCalsavo() As _AgentOthCodeMapCalsavoDataTable
            Get
                ' Repeated reads return the identical object, so comparing two results by
                ' reference gives True while the field is unchanged.
                Return Me.table_AgentOthCodeMapCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' The getter applies no per-agent restriction. Any selection by agent is in the data the
        ''' table already holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentAssetClassByAgent() As spGetAgentAssetClassByAgentDataTable
            Get
                ' The table is returned as is, and no check is made on whether it holds any rows.
                Return Me.tablespGetAgentAssetClassByAgent
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentBaseRateChartCalsavo sits alongside _AgentCommChartCalsavo further down. Each has
        ''' its own field and getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentBaseRateChartCalsavo() As _AgentBaseRateChartCalsavoDataTable
            Get
                ' A caller may clear this table through the returned reference, and the cleared
                ' state is then what every later read of the property sees.
                Return Me.table_AgentBaseRateChartCalsavo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentAttributeCalsavo() As _AgentAttributeCalsavoDataTable
            Get
                ' The property shares no state with _AgentAttributeCodeCalsavo above. Each getter
                ' returns only its own field.
                Return Me.table_AgentAttributeCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' sp_GetPaymentFileView and sp_GetPaymentView below are two separate properties returning
        ''' two separate fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetPaymentFileView() As sp_GetPaymentFileViewDataTable
            Get
                ' The getter does no file or database access. It only reads the field.
                Return Me.tablesp_GetPaymentFileView
            End Get
        End Property
        
        ''' <summary>
        ''' sp_GetPaymentView keeps the same attributes, so the designer serializes the table's
        ''' contents and leaves the property itself unassigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetPaymentView() As sp_GetPaymentViewDataTable
            Get
                ' The same object comes back on each read, so a view bound to this table follows
                ' changes made through any other reference to it.
                Return Me.tablesp_GetPaymentView
            End Get
        End Property
        
        ''' <summary>
        ''' API_AgentInfo follows the same read-only pattern as the other tables. The property
        ''' exposes only the table, and nothing here shapes or limits its rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property API_AgentInfo() As API_AgentInfoDataTable
            Get
                ' The field is returned directly, so any column or row change a caller makes is
                ' visible to every other holder of the reference.
                Return Me.tableAPI_AgentInfo
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentLendingTaggingCalsavo has its own field, separate from the lending history tables.
        ''' The getters share no state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentLendingTaggingCalsavo() As _AgentLendingTaggingCalsavoDataTable
            Get
                ' No validation is done on the returned table. Its rows are whatever the table
                ' currently contains.
                Return Me.table_AgentLendingTaggingCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Lod_Main is the first of the Lod_ tables here. Each of them is a separate property
        ''' returning its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Lod_Main() As Lod_MainDataTable
            Get
                ' The getter returns the stored reference. Replacing the table would need a change
                ' to the field, which no property here provides.
                Return Me.tableLod_Main
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentComCategoryCalsavo carries the same attributes, hiding it from the property grid
        ''' while keeping its contents serializable by the designer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentComCategoryCalsavo() As _AgentComCategoryCalsavoDataTable
            Get
                ' Reading this property has no side effects and is cheap, so it can be called
                ' freely from event handlers or bindings.
                Return Me.table_AgentComCategoryCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' Lod_Covenants, Lod_CovenantBreakdown and Lod_CovenantsAdvisorRefMapping each return a
        ''' distinct field. The getters create no relation among the three tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Lod_Covenants() As Lod_CovenantsDataTable
            Get
                ' The same table instance comes back on each call, so edits made through it
                ' persist between reads.
                Return Me.tableLod_Covenants
            End Get
        End Property
        
        ''' <summary>
        ''' Lod_CovenantBreakdown is getter-only. Its table can be refilled through its rows but
        ''' cannot be replaced through this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Lod_CovenantBreakdown() As Lod_CovenantBreakdownDataTable
            Get
                ' The field is returned without a Nothing check, so callers must be sure it is set
                ' before using the result.
                Return Me.tableLod_CovenantBreakdown
            End Get
        End Property
        
        ''' <summary>
        ''' The name Lod_CovenantsAdvisorRefMapping is used as it stands. Its getter is identical in
        ''' form to its neighbours.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Lod_CovenantsAdvisorRefMapping() As Lod_CovenantsAdvisorRefMappingDataTable
            Get
                ' Mutating the returned table mutates the one this dataset holds, so other code
                ' reading this property sees those changes.
                Return Me.tableLod_CovenantsAdvisorRefMapping
            End Get
        End Property
        
        ''' <summary>
        ''' Lod_HORetentionContractCalsavo keeps the attribute set that marks the getter as non-user
        ''' code and hides the property from the grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Lod_HORetentionContractCalsavo() As Lod_HORetentionContractCalsavoDataTable
            Get
                ' No rows are loaded here. The table holds only what was put into it before this
                ' read.
                Return Me.tableLod_HORetentionContractCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentCommChartCalsavo is separate from _AgentBaseRateChartCalsavo above. Each getter
        ''' reads only its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentCommChartCalsavo() As _AgentCommChartCalsavoDataTable
            Get
                ' The returned reference is shared, so a caller removing rows affects every other
                ' reader of this property.
                Return Me.table_AgentCommChartCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentMasterHst, _AgentMasterSpecialCalsavo and pGetAgentMasterHstView are three
        ''' properties over three distinct fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentMasterHst() As _AgentMasterHstDataTable
            Get
                ' The getter returns the field unchanged, so its rows and their row states reach
                ' the caller exactly as stored.
                Return Me.table_AgentMasterHst
            End Get
        End Property
        
        ''' <summary>
        ''' Like the rest, _AgentMasterSpecialCalsavo has no setter, so the designer serializes what
        ''' the table contains rather than assigning it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentMasterSpecialCalsavo() As _AgentMasterSpecialCalsavoDataTable
            Get
                ' Repeated reads give the same object, so caching the result in a local only saves
                ' a field read.
                Return Me.table_AgentMasterSpecialCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' spGetAgentAccountCommSum computes nothing here. Any totals are in the rows the table
        ''' already holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentAccountCommSum() As spGetAgentAccountCommSumDataTable
            Get
                ' The table is returned as stored, whether it holds zero rows or many.
                Return Me.tablespGetAgentAccountCommSum
            End Get
        End Property
        
        ''' <summary>
        ''' AgentTransbyCloseDate applies no date filter in this getter. Any selection by date has
        ''' to come from the rows the table holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property AgentTransbyCloseDate() As AgentTransbyCloseDateDataTable
            Get
                ' The same instance is returned on each read, so two callers filtering it
                ' separately still share the underlying rows.
                Return Me.tableAgentTransbyCloseDate
            End Get
        End Property
        
        ''' <summary>
        ''' sp_CreateAgentPair returns its table without creating anything. Reading this property
        ''' causes no inserts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_CreateAgentPair() As sp_CreateAgentPairDataTable
            Get
                ' The field is returned directly, and Nothing comes back if it was never assigned.
                Return Me.tablesp_CreateAgentPair
            End Get
        End Property
        
        ''' <summary>
        ''' pGetAgentMasterHstView is a separate field from _AgentMasterHst above. Filling one does
        ''' not fill the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pGetAgentMasterHstView() As pGetAgentMasterHstViewDataTable
            Get
                ' Changes made through the returned reference are made to the dataset's own table,
                ' and other readers see them.
                Return Me.tablepGetAgentMasterHstView
            End Get
        End Property
        
        ''' <summary>
        ''' sp_GetAgentListing_TranDetails and its _Trailer variant below each have their own field
        ''' and getter. Neither derives from the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAgentListing_TranDetails() As sp_GetAgentListing_TranDetailsDataTable
            Get
                ' The getter neither filters nor orders rows. Callers receive the whole table as
                ' held.
                Return Me.tablesp_GetAgentListing_TranDetails
            End Get
        End Property
        
        ''' <summary>
        ''' This property is hidden from the designer grid and serialized by content, like the
        ''' others in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAgentListing_TranDetails_Trailer() As sp_GetAgentListing_TranDetails_TrailerDataTable
            Get
                ' The reference returned is the same on every read, so it can be held by a caller
                ' for as long as the field is unchanged.
                Return Me.tablesp_GetAgentListing_TranDetails_Trailer
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentMiscCommTrn is read-only. Its contents can change through its rows, but the
        ''' property always returns the table stored in its field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentMiscCommTrn() As _AgentMiscCommTrnDataTable
            Get
                ' No copy is taken, so row edits made through this reference are made to the
                ' dataset's own table.
                Return Me.table_AgentMiscCommTrn
            End Get
        End Property
        
        ''' <summary>
        ''' sp_GetAgentListing_OverrideHistory, v_AgentOverrideHistory and _AgentOverrideHistory are
        ''' three separate properties over three separate fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetAgentListing_OverrideHistory() As sp_GetAgentListing_OverrideHistoryDataTable
            Get
                ' The field is returned unchanged, with no check on whether it is set.
                Return Me.tablesp_GetAgentListing_OverrideHistory
            End Get
        End Property
        
        ''' <summary>
        ''' Reading spArchiveAgentAccountHst moves or archives nothing. It only returns the table
        ''' held in its field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spArchiveAgentAccountHst() As spArchiveAgentAccountHstDataTable
            Get
                ' Callers get the live table, so clearing it through this reference empties it for
                ' every other reader.
                Return Me.tablespArchiveAgentAccountHst
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentUTFTrailerCommCalsavo is separate from _AgentTrailerCommCalsavo above. Each has
        ''' its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentUTFTrailerCommCalsavo() As _AgentUTFTrailerCommCalsavoDataTable
            Get
                ' The getter has no side effects, so calling it any number of times leaves the
                ' dataset unchanged.
                Return Me.table_AgentUTFTrailerCommCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' v_AgentAccountHst is separate from _AgentAccountHst and _AgentAccountHstDetail further
        ''' down. None of these getters touches another's field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentAccountHst() As v_AgentAccountHstDataTable
            Get
                ' Rows come back exactly as held, and this getter applies no view-like shaping.
                Return Me.tablev_AgentAccountHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentOverrideHistory() As v_AgentOverrideHistoryDataTable
            Get
                ' The same object is returned each time, so any binding to it stays attached as
                ' long as the field is unchanged.
                Return Me.tablev_AgentOverrideHistory
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_AgentTrailerHst() As v_AgentTrailerHstDataTable
            Get
                ' v_AgentTrailerHst returns its own field. Rows in _AgentTrailerHst are not
                ' reflected here unless something has placed them in this table too.
                Return Me.tablev_AgentTrailerHst
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentAccountHst and _AgentAccountHstDetail return two separate tables. These getters
        ''' add no relation between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentAccountHst() As _AgentAccountHstDataTable
            Get
                ' The returned reference is shared by every caller, so an edit by one is seen by
                ' all.
                Return Me.table_AgentAccountHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentAccountHstDetail() As _AgentAccountHstDetailDataTable
            Get
                ' The detail table is returned as is. Matching its rows to those of
                ' _AgentAccountHst is left to the caller.
                Return Me.table_AgentAccountHstDetail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentOverrideHistory() As _AgentOverrideHistoryDataTable
            Get
                ' If this field is unset, Nothing passes through to the caller, and the failure
                ' shows up where the result is first used.
                Return Me.table_AgentOverrideHistory
            End Get
        End Property
        
        ''' <summary>
        ''' _AgentCalsavo carries the same four attributes and read-only shape as every other table
        ''' property here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property _AgentCalsavo() As _AgentCalsavoDataTable
            Get
                ' The getter returns the stored reference unchanged, so its rows persist between
                ' reads.
                Return Me.table_AgentCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' spGetTotalAgentOutstandingPmtByCommClass sums nothing itself. Any totals are in the rows
        ''' the table already holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetTotalAgentOutstandingPmtByCommClass() As spGetTotalAgentOutstandingPmtByCommClassDataTable
            Get
                ' The table comes back whether it holds zero rows or many, and no grouping is done
                ' here.
                Return Me.tablespGetTotalAgentOutstandingPmtByCommClass
            End Get
        End Property
        
        ''' <summary>
        ''' Lod_TranUpload and pvGetLodTranUploadPaidStatus below are separate properties. Neither
        ''' getter reads the other's field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property Lod_TranUpload() As Lod_TranUploadDataTable
            Get
                ' Edits made through this reference change the dataset's own table directly.
                Return Me.tableLod_TranUpload
            End Get
        End Property
        
        ''' <summary>
        ''' pvGetLodTranUploadPaidStatus computes no status in the getter. It only returns its
        ''' field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvGetLodTranUploadPaidStatus() As pvGetLodTranUploadPaidStatusDataTable
            Get
                ' The same table instance is handed back on each read, so its rows are shared by
                ' all callers.
                Return Me.tablepvGetLodTranUploadPaidStatus
            End Get
        End Property
        
        ''' <summary>
        ''' pvGetAgentPaymentTrnData is separate from _AgentPaymentTrn, the first property in this
        ''' class. Each has its own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvGetAgentPaymentTrnData() As pvGetAgentPaymentTrnDataDataTable
            Get
                ' The field is returned directly, so the caller receives Nothing if it was never
                ' assigned.
                Return Me.tablepvGetAgentPaymentTrnData
            End Get
        End Property
        
        ''' <summary>
        ''' spGetAgentOvrPaymentDetails follows the same read-only pattern as the other table
        ''' properties. Its table's contents can change, but this property cannot be made to return
        ''' a different table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetAgentOvrPaymentDetails() As spGetAgentOvrPaymentDetailsDataTable
            Get
                ' No details are fetched here. The getter returns the table as currently held,
                ' empty or not.
                Return Me.tablespGetAgentOvrPaymentDetails
            End Get
        End Property
    End Class
    
End Namespace
