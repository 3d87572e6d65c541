Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' These four attributes recur on every table property in this class. DebuggerNonUserCode
        ''' makes the debugger treat the getter as non-user code, so with Just My Code enabled,
        ''' stepping passes over it and breakpoints inside it are not hit. Browsable(False) keeps
        ''' the property out of the designer's property grid.
        ''' DesignerSerializationVisibility.Content makes designer serialization write out the
        ''' contents of the returned table instead of assigning the property, which fits a property
        ''' with no setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Get
                ' The getter returns the stored table reference, not a copy, so rows that a caller
                ' adds, removes or edits change this DataSet instance itself. A field holding
                ' Nothing is returned as Nothing, with no check at this point.
                Return Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock
            End Get
        End Property
        
        ''' <summary>
        ''' Being ReadOnly, this property cannot point the DataSet at a different table. To reload
        ''' the results, clear the returned table or merge rows into it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property CheckRecordCount() As CheckRecordCountDataTable
            Get
                ' Filling the returned table through a DataAdapter appends rows when the table has
                ' no primary key. A query that yields 5 rows, run twice, leaves 10 rows. With a
                ' primary key, the second Fill refreshes the 5 matching rows instead.
                Return Me.tableCheckRecordCount
            End Get
        End Property
        
        ''' <summary>
        ''' A DataTable handles concurrent reads but not concurrent writes. This getter hands the
        ''' same instance to every caller, so threads that fill or edit it must share a lock.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_LorvoVexSettlementTrnReversal() As v_LorvoVexSettlementTrnReversalDataTable
            Get
                ' DataAdapter.Fill accepts changes by default, so rows loaded into this table
                ' start as Unchanged. HasChanges on the DataSet therefore reads False right after
                ' loading.
                Return Me.tablev_LorvoVexSettlementTrnReversal
            End Get
        End Property
        
        ''' <summary>
        ''' The square brackets around the return type only escape the identifier. They name the
        ''' same nested table type as the unbracketed spelling and change nothing at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock() As [pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable]
            Get
                ' GetChanges on the DataSet returns Nothing, not an empty DataSet, when no row in
                ' any table has a pending change. Test the result before reading its tables.
                Return Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock
            End Get
        End Property
        
        ''' <summary>
        ''' Option Strict Off at the top covers only the code in this source. It allows late binding
        ''' and implicit narrowing here, while callers elsewhere follow their own setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodExchangeCheckDCI() As sp_EodExchangeCheckDCIDataTable
            Get
                ' RejectChanges on the returned table drops rows added since the last
                ' AcceptChanges, restores edited values and brings rows marked Deleted back to
                ' Unchanged.
                Return Me.tablesp_EodExchangeCheckDCI
            End Get
        End Property
        
        ''' <summary>
        ''' A DataTable can belong to only one DataSet at a time. Adding the returned table to
        ''' another DataSet raises an exception; copy it first if it is needed elsewhere.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodLCDCheckBND() As sp_EodLCDCheckBNDDataTable
            Get
                ' Rows.Remove takes a row out at once and leaves no Deleted marker. With 3 rows,
                ' removing one gives a Rows.Count of 2 immediately, and GetChanges will not carry
                ' that removal.
                Return Me.tablesp_EodLCDCheckBND
            End Get
        End Property
        
        ''' <summary>
        ''' Copy on the returned table duplicates schema and rows, while Clone duplicates the schema
        ''' only. From a table of 4 rows, Copy yields 4 rows and Clone yields 0, and neither result
        ''' belongs to a DataSet yet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodPYTMCheckBND() As sp_EodPYTMCheckBNDDataTable
            Get
                ' NewRow on this table gives a row in the Detached state. It is not in Rows, not
                ' counted and not serialized until it is added to the Rows collection.
                Return Me.tablesp_EodPYTMCheckBND
            End Get
        End Property
        
        ''' <summary>
        ''' A row that already belongs to one table cannot be added to another, and Rows.Add raises
        ''' ArgumentException. ImportRow copies the row instead, keeping its values and RowState.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodPriceCheckDCF() As sp_EodPriceCheckDCFDataTable
            Get
                ' Rows.Find works only when the table has a primary key and throws
                ' MissingPrimaryKeyException otherwise. It returns Nothing when no row has the
                ' given key.
                Return Me.tablesp_EodPriceCheckDCF
            End Get
        End Property
        
        ''' <summary>
        ''' While EnforceConstraints on the DataSet is True, adding or editing a row so that two
        ''' rows share a primary key or unique value raises ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstGetDCIHoldingForMaturity() As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
            Get
                ' During a bulk load, BeginLoadData on the returned table suspends notifications,
                ' index maintenance and constraint checks. EndLoadData turns them back on and
                ' raises ConstraintException if the loaded rows break a constraint.
                Return Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity
            End Get
        End Property
        
        ''' <summary>
        ''' Reading this property has no side effects. Calling it again does not reload or refresh
        ''' the data; it returns the same field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodPriceCheckIRS() As sp_EodPriceCheckIRSDataTable
            Get
                ' Select on the returned table yields an array of the rows present at call time.
                ' The array does not follow later edits, and by default it leaves out rows marked
                ' Deleted.
                Return Me.tablesp_EodPriceCheckIRS
            End Get
        End Property
        
        ''' <summary>
        ''' In Select filter strings, string literals go in single quotes, and a quote inside a
        ''' value must be doubled: the value A'B is written 'A''B'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodZeroPriceCheckPDT() As sp_EodZeroPriceCheckPDTDataTable
            Get
                ' Compute with an aggregate such as Sum returns DBNull, not 0, when the filter
                ' matches no rows. Check for DBNull before converting the result.
                Return Me.tablesp_EodZeroPriceCheckPDT
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultView returns one DataView shared by every reader. Setting its RowFilter or Sort
        ''' in one place changes what every other binding to that view shows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexMasterExtHst() As LorvoVexMasterExtHstDataTable
            Get
                ' CaseSensitive on this table follows the DataSet's setting, which starts as
                ' False. With it off, "ab" and "AB" compare equal in Select, in Find and in unique
                ' constraints.
                Return Me.tableLorvoVexMasterExtHst
            End Get
        End Property
        
        ''' <summary>
        ''' Locale on this table also follows the DataSet's, so sort order and string comparisons in
        ''' Select and DataView depend on that culture.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstExtHst() As pvLorvoVexPositionMstExtHstDataTable
            Get
                ' Assigning a string longer than a column's MaxLength raises ArgumentException.
                ' Assigning DBNull to a column whose AllowDBNull is False raises
                ' NoNullAllowedException.
                Return Me.tablepvLorvoVexPositionMstExtHst
            End Get
        End Property
        
        ''' <summary>
        ''' Edits through the returned table raise RowChanging, RowChanged, ColumnChanging and
        ''' ColumnChanged on the editing thread before the call returns. Slow handlers therefore
        ''' slow every row added in a load.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexDailyTrialBalanceMstGetGST() As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Get
                ' Typed accessors on the rows throw when a column holds DBNull. Test the matching
                ' Is...Null method first for any column that can come back empty.
                Return Me.tablepvLorvoVexDailyTrialBalanceMstGetGST
            End Get
        End Property
        
        ''' <summary>
        ''' BeginEdit on a row holds changes as a proposed version. CancelEdit discards them, and
        ''' EndEdit commits them to the current version and raises RowChanged once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstGetEqtImpairmentHolding() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
            Get
                ' WriteXml on the DataSet writes the rows of every table. Without
                ' XmlWriteMode.WriteSchema it omits the schema, and only XmlWriteMode.DiffGram
                ' keeps original values and RowState.
                Return Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges on the returned table settles only its own rows, while AcceptChanges on
        ''' the DataSet settles every table. Either way, rows marked Deleted then leave Rows for
        ''' good.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexPositionTranSettMasterDetailSelect() As pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Get
                ' Delete on a row whose RowState is Added removes it outright rather than marking
                ' it Deleted, because the row has no accepted values to keep.
                Return Me.tablepLorvoVexPositionTranSettMasterDetailSelect
            End Get
        End Property
        
        ''' <summary>
        ''' Reading a column of a row marked Deleted throws DeletedRowInaccessibleException. Read it
        ''' with DataRowVersion.Original, which still holds the last accepted values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexPositionSettMasterDetailSelect() As pLorvoVexPositionSettMasterDetailSelectDataTable
            Get
                ' Asking for DataRowVersion.Original on a row in the Added state throws
                ' VersionNotFoundException, because such a row has no accepted values yet.
                Return Me.tablepLorvoVexPositionSettMasterDetailSelect
            End Get
        End Property
        
        ''' <summary>
        ''' Rows(0) on a table with zero rows throws IndexOutOfRangeException. Test Rows.Count first
        ''' whenever the source can return nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodExchangeCheck() As sp_EodExchangeCheckDataTable
            Get
                ' Removing rows inside a For Each over Rows throws InvalidOperationException as
                ' the loop advances. Loop by index from the last row down, or loop over the array
                ' that Select returns.
                Return Me.tablesp_EodExchangeCheck
            End Get
        End Property
        
        ''' <summary>
        ''' SetAdded and SetModified work only on rows whose RowState is Unchanged and raise
        ''' InvalidOperationException on any other row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstSelectCurrentUTFHolding() As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            Get
                ' Columns added to the returned table at run time get no typed accessor. They are
                ' reached only through the row's Item by name or index, and an unknown name raises
                ' ArgumentException.
                Return Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding
            End Get
        End Property
        
        ''' <summary>
        ''' Merge on the DataSet matches incoming rows to existing ones by primary key. In a table
        ''' with no primary key the merged rows are appended, so merging the same data twice doubles
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_UpdateAccType() As sp_UpdateAccTypeDataTable
            Get
                ' By default Merge also adds columns and tables that the target lacks
                ' (MissingSchemaAction.Add), so merging from another source can widen this table's
                ' schema.
                Return Me.tablesp_UpdateAccType
            End Get
        End Property
        
        ''' <summary>
        ''' If a foreign key makes this table a parent, Clear on it throws while child rows exist
        ''' and constraints are enforced. Clear the child tables first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodPriceCheckDLN() As sp_EodPriceCheckDLNDataTable
            Get
                ' DataSet.Clear removes the rows of every table, this one included, but keeps the
                ' table objects. References obtained from these properties stay valid afterwards.
                Return Me.tablesp_EodPriceCheckDLN
            End Get
        End Property
        
        ''' <summary>
        ''' A foreign key's DeleteRule defaults to Cascade. When this table is the parent in such a
        ''' relation, deleting one of its rows also deletes the matching child rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexPositionTrn_CPListByTradeDate_EQTSBL() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Get
                ' DataTable.Load with an IDataReader matches rows by primary key according to its
                ' LoadOption. The default, PreserveChanges, keeps local edits in the current
                ' version.
                Return Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL
            End Get
        End Property
        
        ''' <summary>
        ''' HasChanges with a DataRowState argument narrows the test: HasChanges(DataRowState.Added)
        ''' reads True only if some table holds an added row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_UpdateStockCode() As sp_UpdateStockCodeDataTable
            Get
                ' Setting RowError or calling SetColumnError on a row makes HasErrors report True
                ' on the table and the DataSet. GetErrors returns those rows, and ClearErrors
                ' resets a row.
                Return Me.tablesp_UpdateStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataView Sort takes column names with ASC or DESC, such as "Col1 DESC, Col2". Sorting a
        ''' view leaves the row order of the table itself unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexCashFXAvgCostHst() As LorvoVexCashFXAvgCostHstDataTable
            Get
                ' Expression columns compute their values from other columns and recalculate when
                ' those change. They are read-only, so assigning to one directly raises an
                ' exception.
                Return Me.tableLorvoVexCashFXAvgCostHst
            End Get
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute carries only a tool name and version as metadata. It changes
        ''' nothing at run time, and code analysis tools can use it to leave these members out of
        ''' their checks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGenCashFXAvgCost() As spGenCashFXAvgCostDataTable
            Get
                ' Rows.Add with an array of values assigns them by column position. An array
                ' longer than the column count raises ArgumentException.
                Return Me.tablespGenCashFXAvgCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetPortHoldingMatch() As spGetPortHoldingMatchDataTable
            Get
                ' Clearing a table leaves nothing for GetChanges, because its rows vanish at once
                ' rather than being marked Deleted. Call Delete on each row when the removals must
                ' be kept as changes.
                Return Me.tablespGetPortHoldingMatch
            End Get
        End Property
        
        ''' <summary>
        ''' Every row read from the returned table reports this same table object through its Table
        ''' property, so code holding only a row can reach the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexManualJournalTrn() As LorvoVexManualJournalTrnDataTable
            Get
                ' Rows deleted from this table stay in it, marked Deleted, until AcceptChanges is
                ' called. Code that counts Rows therefore includes them unless it filters on
                ' RowState.
                Return Me.tableLorvoVexManualJournalTrn
            End Get
        End Property
        
        ''' <summary>
        ''' ReadXml and WriteXml map XML elements to tables by TableName. Renaming the returned
        ''' table changes which elements load into it and the element names it writes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexSettlementTrn() As LorvoVexSettlementTrnDataTable
            Get
                ' Edits made through the returned table are tracked in each row's RowState. When
                ' the DataSet is serialized, those pending changes go into the diffgram until
                ' AcceptChanges is called, so accepting too early sends the rows as unchanged.
                Return Me.tableLorvoVexSettlementTrn
            End Get
        End Property
        
        ''' <summary>
        ''' ItemArray on a row follows the order of the Columns collection. Code that reads values
        ''' by position breaks if a column is inserted before the ones it reads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail() As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
            Get
                ' In a Select filter, LIKE accepts the * or % wildcard only at the start or end of
                ' the pattern.
                Return Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail
            End Get
        End Property
        
        ''' <summary>
        ''' Select's sort argument, as in Select("", "Col1 DESC"), orders the returned array without
        ''' changing the row order in the table. An empty filter string matches every current row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
            Get
                ' Item on a row returns Object. With Option Strict Off here, assigning it to a
                ' typed variable converts implicitly and throws InvalidCastException when the
                ' stored value is DBNull.
                Return Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC
            End Get
        End Property
        
        ''' <summary>
        ''' PrimaryKey on the returned table gives an empty array, not Nothing, when no key is set.
        ''' In that case Find and key-based Merge do not apply.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodCurveCheckDCF() As sp_EodCurveCheckDCFDataTable
            Get
                ' GetChanges on the returned table, with a state such as DataRowState.Modified,
                ' gives a new table of copied rows. Edits to that copy do not reach this table.
                Return Me.tablesp_EodCurveCheckDCF
            End Get
        End Property
        
        ''' <summary>
        ''' When a relation links this table to another, GetChildRows on one of its rows returns an
        ''' empty array, not Nothing, if no child row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_LorvoVexPositionTrn() As v_LorvoVexPositionTrnDataTable
            Get
                ' NewRow fills each column with its DefaultValue, so a column left unset holds
                ' that default, or DBNull when none was given.
                Return Me.tablev_LorvoVexPositionTrn
            End Get
        End Property
        
        ''' <summary>
        ''' AutoIncrement columns number new rows from AutoIncrementSeed in steps of
        ''' AutoIncrementStep. For example, a seed of -1 and a step of -1 give -1, -2 and -3 for
        ''' three added rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionTrnGetTrnMstExt() As pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Get
                ' A column's DataType fixes what it holds. Assigning a value that cannot convert,
                ' such as "abc" to an Int32 column, raises ArgumentException.
                Return Me.tablepvLorvoVexPositionTrnGetTrnMstExt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstGetBndHoldingSelect() As pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Get
                ' DataView.ToTable builds a new table from a view's rows, and its distinct
                ' overload drops repeated combinations of the chosen columns. Rows (1,A), (1,A)
                ' and (2,B) yield two rows.
                Return Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Find on a composite primary key takes an array of values in key-column order.
        ''' Passing the wrong number of values raises ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexSettTran() As pLorvoVexSettTranDataTable
            Get
                Return Me.tablepLorvoVexSettTran
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Count counts only the rows that pass the view's filter. With 10 rows and a
        ''' RowFilter that matches 3, the view reports 3 while Rows.Count stays 10.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexPositionMstHstSelectMstNProdDetail() As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Get
                Return Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Find searches on the view's Sort columns and throws when Sort is empty. It
        ''' returns -1 when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo() As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoDataTable
            Get
                Return Me.tableaaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo
            End Get
        End Property
        
        ''' <summary>
        ''' To see rows marked Deleted, call Select with DataViewRowState.Deleted. The plain
        ''' overloads leave those rows out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spTransferFXGains() As spTransferFXGainsDataTable
            Get
                Return Me.tablespTransferFXGains
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.IndexOf returns -1 for a row that is not in this table, including a row from NewRow
        ''' that was never added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAPHMTrn() As BoAAAPHMTrnDataTable
            Get
                Return Me.tableBoAAAPHMTrn
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.Contains tests for a column name before it is read through Item, which avoids
        ''' the ArgumentException an unknown name raises.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property BoAAAPHMExcelCol() As BoAAAPHMExcelColDataTable
            Get
                Return Me.tableBoAAAPHMExcelCol
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet.Copy duplicates every table, this one included. Edits to the copy leave this
        ''' instance untouched, and the reverse also holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstGetFWDHoldingForMaturity() As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Get
                Return Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic ignores case in identifiers. HoldingbyStock and HoldingByStock therefore
        ''' read the same to the compiler, and a new member that differs from an existing one only
        ''' by case would collide with it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable
            Get
                ' NewRow raises the TableNewRow event as soon as the row is created, before it is
                ' added to Rows. Handlers there see a Detached row.
                Return Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property v_LorvoVexPositionMstHst() As v_LorvoVexPositionMstHstDataTable
            Get
                ' DataAdapter.Update calls AcceptChanges on each row it saves by default. Rows
                ' saved successfully return to Unchanged, and rows it deleted leave the table.
                Return Me.tablev_LorvoVexPositionMstHst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spRollByProduct() As spRollByProductDataTable
            Get
                ' DataAdapter.Update raises DBConcurrencyException when an update or delete
                ' command affects zero rows, and by default stops at that row.
                Return Me.tablespRollByProduct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spUpdateMstByEventID() As spUpdateMstByEventIDDataTable
            Get
                ' With ContinueUpdateOnError set on the adapter, a row that fails to save gets a
                ' RowError instead of stopping Update, and the remaining rows are still sent.
                Return Me.tablespUpdateMstByEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexNavTwrrHst_BloombergAIM() As pLorvoVexNavTwrrHst_BloombergAIMDataTable
            Get
                ' Merge with preserveChanges True keeps local current values and places incoming
                ' values in the original version. With False, incoming values overwrite local
                ' edits.
                Return Me.tablepLorvoVexNavTwrrHst_BloombergAIM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spGetMissOutMaturedCshHoldingToGenerateMaturity() As spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
            Get
                ' With AcceptChangesDuringFill set to False, rows that Fill loads stay Added. A
                ' later Update would then send all of them as inserts.
                Return Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetBloombergIntegrationPosition() As sp_GetBloombergIntegrationPositionDataTable
            Get
                ' RowStateFilter on a DataView chooses which row states it shows. For example,
                ' DataViewRowState.ModifiedOriginal shows edited rows with their values before the
                ' edit.
                Return Me.tablesp_GetBloombergIntegrationPosition
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_GetMstDistinctByFundStockMasterID() As sp_GetMstDistinctByFundStockMasterIDDataTable
            Get
                ' DataSet.Clone gives a DataSet with the same tables, columns and constraints but
                ' no rows, which suits building a second result set of the same shape.
                Return Me.tablesp_GetMstDistinctByFundStockMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property sp_EodValMethod_Main() As sp_EodValMethod_MainDataTable
            Get
                ' DataTable.Clone keeps columns, the primary key and constraints. Rows imported
                ' into the clone are therefore checked against the same rules as in this table.
                Return Me.tablesp_EodValMethod_Main
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID() As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Get
                ' HasVersion with DataRowVersion.Proposed tells whether a BeginEdit is open on a
                ' row. Reading the Proposed version with no edit open throws
                ' VersionNotFoundException.
                Return Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property LorvoVexDailyTrialBalanceMst() As LorvoVexDailyTrialBalanceMstDataTable
            Get
                ' Clear on the returned table removes its rows but keeps its columns and
                ' constraints. An empty result leaves a table with zero rows, not Nothing.
                Return Me.tableLorvoVexDailyTrialBalanceMst
            End Get
        End Property
        
        ''' <summary>
        ''' ReadXml in DiffGram mode restores each row's RowState and original values, but it needs
        ''' the matching tables and columns to exist in the DataSet already.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal() As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Get
                Return Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal
            End Get
        End Property
        
        ''' <summary>
        ''' Rows in the returned table are compared by reference: two rows with equal values are
        ''' still different objects, so Rows.Contains tests by primary key and IndexOf by instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property spFOAAATrnProcess() As spFOAAATrnProcessDataTable
            Get
                ' A ColumnChanging handler can read ProposedValue and throw to reject it. The
                ' exception reaches the code that made the assignment, and the column keeps its
                ' previous value.
                Return Me.tablespFOAAATrnProcess
            End Get
        End Property
    End Class
End Namespace
