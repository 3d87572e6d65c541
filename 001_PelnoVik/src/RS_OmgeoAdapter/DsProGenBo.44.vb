Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' Each column accessor returns the stored DataColumn field directly, with no lookup by
            ''' name, so repeated calls give the same instance. Passing these objects to a row's
            ''' indexer avoids string lookups and typos in column names. DebuggerNonUserCode makes
            ''' the debugger step over these getters when Just My Code is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    ' The field is returned as it stands. If it holds Nothing, the property
                    ' returns Nothing, and DataRow's indexer then throws ArgumentNullException
                    ' instead of reading a cell.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' GeneratedCode records the tool that emitted this member. Code-analysis tools use it
            ''' to recognise the member as generated and suppress most of their warnings for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    ' row(DevCostFCColumn) yields DBNull.Value, not Nothing, for an empty cell.
                    ' Check row.IsNull(DevCostFCColumn) before converting the value to a number or
                    ' a string.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' The getter only reads a field, so calling it inside a loop over many rows costs
            ''' little more than keeping the column in a local variable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Select, DataView.RowFilter and DataTable.Compute take the
                    ' ColumnName text, not this object. Build their strings from
                    ' StatusColumn.ColumnName so they stay in step with the column.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' ReadOnly here only stops callers from replacing the field. The DataColumn handed out
            ''' stays mutable, and a change to AllowDBNull or DefaultValue on it applies to the
            ''' whole column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    ' Example: if BookValue was 100 when AcceptChanges last ran and is then set to
                    ' 120, row(BookValueColumn, DataRowVersion.Original) reads 100 and the plain
                    ' indexer reads 120. This holds until AcceptChanges or RejectChanges runs.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' A row still in the Added state has no Original version. Reading BookValue1IntColumn
            ''' with DataRowVersion.Original on such a row throws VersionNotFoundException, so test
            ''' row.HasVersion first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    ' DataRow checks that a column belongs to its own table. Using
                    ' BookValue1IntColumn with a row from another table throws ArgumentException,
                    ' even if that table has a column of the same name.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter returns the same object the table passes as e.Column in its
                    ' ColumnChanging and ColumnChanged events. A handler can therefore compare
                    ' e.Column with MarketValueSCColumn using Is to tell which column was written.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning a value that can't be converted to the column's DataType, such as text
            ''' into a numeric column, makes DataRow throw ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' To clear the cell, assign DBNull.Value through row(MarketValueFCColumn).
                    ' Reading it back then reports IsNull as True until a value is stored again.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' DataSet.Merge and DataTable.ImportRow match columns by ColumnName, not by
                    ' this object. Renaming RefMarketValueFCColumn.ColumnName therefore changes
                    ' which incoming values land in it.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives the column's position in Columns. If LastMarketValue sat at Ordinal 8,
            ''' row(8) and row(LastMarketValueColumn) would read the same cell, but only the object
            ''' form keeps working after SetOrdinal moves the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    ' A row marked Deleted throws DeletedRowInaccessibleException when read
                    ' through row(LastMarketValueColumn). Pass DataRowVersion.Original to see the
                    ' value it held before deletion.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Changing DataType on ExchgRateColumn throws once the column holds data, so a type
            ''' change has to happen before any rows are loaded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    ' RejectChanges on a row restores the Original value of ExchgRate together
                    ' with the row's other columns, so that call can't undo an edit to this one
                    ' cell alone.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on the returned column controls how WriteXml emits it. Element is the
            ''' usual form, Attribute writes the value on the row element, and Hidden leaves it out
            ''' of the output.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting ReadOnly to True on UnrealisedGainsStockColumn makes later
                    ' assignments to this cell through a row throw ReadOnlyException.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' The DR and CR columns for gains, accrued interest, amortisation and diminution each
            ''' have their own column object. They are not derived from the matching total column in
            ''' this table, so changing one doesn't update the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' GetChanges returns a new table with its own DataColumn objects, so
                    ' DRGainsStockColumn can't index rows of that copy. On the copy, use its
                    ' Columns(DRGainsStockColumn.ColumnName) instead.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' If these columns allow DBNull, a row can hold a DR value, a CR value, both or
            ''' neither. Code that pairs them should test IsNull on each cell rather than assume the
            ''' other is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Unique to True on CRGainsStockColumn adds a UniqueConstraint. After
                    ' that, storing a value another row already holds throws ConstraintException.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on this column is copied into rows made by NewRow. It doesn't change
            ''' rows that already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' For an attached row, DataRowVersion.Proposed exists only between BeginEdit
                    ' and EndEdit. Outside an edit, row(UnrealisedGainsExchgColumn,
                    ' DataRowVersion.Proposed) throws VersionNotFoundException.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, ColumnChanging and ColumnChanged still fire on each
            ''' write to DRGainsExchg, while RowChanging and RowChanged wait for EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' row.IsNull(DRGainsExchgColumn) is the object-based form of the check and
                    ' skips the name lookup that the string overload performs.
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted on CRGainsExchg needs a Sort string built from
            ''' CRGainsExchgColumn.ColumnName. In ascending order, DBNull cells sort before any
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' Reading the cell through a literal name string works only while ColumnName
                    ' matches that text. The object returned here keeps working after a rename.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    ' row(ValGainsColumn) returns Object. For a numeric column, a cast such as
                    ' CDec(DBNull.Value) throws InvalidCastException, so check IsNull before
                    ' converting.
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    ' CheckValReturnColumn.Table refers to the table that owns the column, so
                    ' helper code that receives only the column can still reach its table.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    ' By default the indexer reads the Current version, or Proposed during an
                    ' edit. A Ratio value changed since the last AcceptChanges is therefore what
                    ' callers see.
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    ' To copy PriceCurr into another table, read it with this table's column and
                    ' write it with the target table's own column object. Reusing PriceCurrColumn
                    ' on the target's rows throws ArgumentException.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' A cached Ordinal for PurchaseYTMColumn stays right only while no column is
                    ' inserted, removed or moved ahead of it. The object reference needs no such
                    ' care.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' PurchaseYTM and ValueYTM are separate columns. A DataView can sort on both
                    ' by joining their ColumnName values with a comma in its Sort string.
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    ' Changing an AccruedInterest cell in an Unchanged row moves the row to
                    ' Modified, so GetChanges(DataRowState.Modified) then includes it.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' SetColumnError(DRAccruedIntColumn, text) stores a message and turns the
                    ' row's HasErrors to True. GetColumnError with the same column reads the
                    ' message back, and ClearErrors removes it.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' A row's GetColumnsInError returns column objects. Comparing its entries with
                    ' CRAccruedIntColumn by reference tells whether this column carries an error.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    ' If AmortAccreation holds strings, MaxLength limits them. With MaxLength 10,
                    ' storing an 11-character value throws ArgumentException, and MaxLength is -1
                    ' when no limit applies.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting AllowDBNull to False on DRAmortAccreColumn fails while any row holds
                    ' DBNull there. Once it is False, storing DBNull.Value throws
                    ' NoNullAllowedException.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' Constraints on this column are checked when a value is stored, unless the
                    ' DataSet's EnforceConstraints is False. In that case, violations surface when
                    ' EnforceConstraints is set back to True.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Select with a sort string on Diminution returns an array snapshot
                    ' of rows. Unlike a DataView, the array doesn't follow later adds or deletes.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' The column objects stay usable with rows only while they belong to this
                    ' table. After a column is removed from Columns, indexing a row with it throws
                    ' ArgumentException.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' If qBankAccNo holds text, the table's CaseSensitive setting decides whether
                    ' Select and RowFilter treat upper and lower case as different.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    ' For text values, the table's Locale sets the culture that Select, RowFilter
                    ' and sorting use when they compare qIntSector values.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    ' If qRank is numeric, a DataView Sort on it orders by value, so 2 comes
                    ' before 10. If it held text, the same Sort would put 10 before 2.
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView sorted or filtered on Board keeps its index current as rows
                    ' change. That adds work to each write while the view exists.
                    Return Me.columnBoard
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' AcceptChanges on the table copies Current into Original for CloseCycle and
                    ' the other columns and sets the rows to Unchanged. GetChanges then returns
                    ' Nothing.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LCD and NCD are separate columns with their own backing fields. Code that reads one
            ''' shouldn't assume the other holds the same value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    ' A ColumnChanged handler that must react to either column should test
                    ' e.Column against both LCDColumn and NCDColumn, since each write raises the
                    ' event for one column only.
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    ' Namespace and Prefix on BndCalc_cColumn change the XML names WriteXml uses
                    ' for it, so changing them alters the output that readers parse.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' ReadXml matches XML elements to columns by ColumnName. Depending on the
                    ' XmlReadMode, an element with no matching column is either dropped or added
                    ' as a new column.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    ' Clone gives a table with the column definitions and no rows, and Copy gives
                    ' one with both. Either way, the new table has new column objects that
                    ' ExPreAcqColumn can't index.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    ' Equals treats DBNull.Value as equal to DBNull.Value, so two empty ExPreAcqSC
                    ' cells compare equal, while Nothing and DBNull.Value don't.
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    ' row.Item(PreAcqSCColumn) and row(PreAcqSCColumn) are the same call, because
                    ' Item is DataRow's default property.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    ' Putting vaHedgeTagKeyColumn in PrimaryKey would let Rows.Find look rows up
                    ' by its value. As a key column it would also reject DBNull and duplicate
                    ' values.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' RowFilter compares iMultiEvtFlag using the column's own type, so a literal
                    ' in the filter has to fit that type, with quotes only for a string column.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' If fPriceMultiple takes part in arithmetic with another cell, test IsNull on
                    ' both first, because DBNull.Value can't be converted to a number.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' ColumnChanging lets a handler inspect e.ProposedValue for fRefPrice and
                    ' replace it before it is stored, or throw to reject the write.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' If KeyInDate holds DateTime values, DateTimeMode on the column decides
                    ' whether Local, Utc or Unspecified kind is kept and how WriteXml writes the
                    ' value.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' The Expr1 through Expr6 columns keep the names they came in with. Code that reads
            ''' them should use these accessors, because any meaning beyond the name isn't shown
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
                Get
                    ' The getter only returns the stored column. Whether Expr1 holds stored or
                    ' computed values depends on the column's Expression property, which callers
                    ' can inspect.
                    Return Me.columnExpr1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
                Get
                    ' qEqtLink, qBndLink, qCshLink and qDerLink each have their own column object,
                    ' so finding which of them are filled takes one IsNull test per column.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataRelation can be built from qBndLinkColumn and a column of another
                    ' table, provided both columns have the same DataType.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Rows.Find needs a primary key. Without one, look rows up by ISINCode with
                    ' Select and a filter built from ISINCodeColumn.ColumnName, which scans the
                    ' rows.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView's ToTable(True, name) with qAssetClassColumn.ColumnName returns
                    ' one row per distinct value of the column.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    ' In a RowFilter on StockName, LIKE accepts * or % as wildcards only at the
                    ' start or end of the pattern. A wildcard in the middle raises an error.
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    ' A Description value containing a single quote must have the quote doubled
                    ' when placed inside a RowFilter literal, or the expression won't parse.
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
                Get
                    ' Take the name for filters and sort strings from Expr2Column.ColumnName
                    ' rather than from the accessor's name, which the two need not share.
                    Return Me.columnExpr2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
                Get
                    ' Cells holding DBNull fail any comparison in a RowFilter, so a filter such as
                    ' IssuedSize > 0 leaves them out. Wrap the column in ISNULL to include them.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
                Get
                    ' If the ColumnName of Expr3 contains spaces or special characters, a Sort or
                    ' RowFilter must enclose it in square brackets.
                    Return Me.columnExpr3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Compute returns a single value, so totals grouped by StockCurrency take one
                    ' Compute call per currency, each with a filter on this column.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    ' If Inactive holds Boolean values, a RowFilter can test it directly as equal
                    ' to True. DBNull cells match neither True nor False.
                    Return Me.columnInactive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    ' Values loaded with LoadDataRow(values, True) are accepted at once, so the
                    ' row shows Unchanged and GetChanges doesn't report the new LowCostMV value.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Flag columns such as ListedFlag and IslamicFlag can be combined in one
                    ' RowFilter with AND and OR, using each column's ColumnName.
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr6Column() As Global.System.Data.DataColumn
                Get
                    ' Expr4, Expr5 and Expr6 are distinct DataColumn objects, so a handler that
                    ' finds e.Column Is Expr5Column knows exactly which of them changed.
                    Return Me.columnExpr6
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Select with a filter on qCshType returns matching rows in Rows order unless
                    ' a sort string is also passed.
                    Return Me.columnqCshType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignBnkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignBnk
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter reads only its field, so it can be called before any rows are
                    ' loaded. Only row-level use of the column needs data.
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids; the value is still
            ''' public and read the same way from code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted until AcceptChanges removes them,
                    ' so it can be larger than the number of live holdings. Check RowState when
                    ' only current rows matter.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The returned row is the object held in Rows, not a copy. Setting its values edits
            ''' this table and moves an Unchanged row to Modified. Example: with Count at 3,
            ''' table(2) is the last row and table(0) the first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
                Get
                    ' Indexes by position in Rows, which is insertion or load order; sorting a
                    ' DataView over this table doesn't change it. The index is zero-based, and a
                    ' value below 0 or at or above Count throws from the row collection rather
                    ' than returning Nothing. The CType cast lets callers read typed row
                    ' properties without converting each value.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                End Get
            End Property
            
            
            
        End Class
        
    End Class
    
End Namespace
