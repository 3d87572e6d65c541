Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Use these column properties instead of string names when reading row values,
            ''' building Select filters or Compute expressions. A typo or a removed column then
            ''' fails at compile time instead of at run time. Indexing a row by DataColumn also
            ''' skips the name lookup that a string index costs on every call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    ' The getter reads the field columnPaymentEntity and performs no lookup by
                    ' name. If that field holds Nothing, the property returns Nothing, and a later
                    ' row(PaymentEntityColumn) call throws.
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' The returned object is the table's own DataColumn, not a copy. Setting a
                    ' property on it, such as AllowDBNull, changes the schema for every row and
                    ' for every caller that shares this table.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As DataColumn
                Get
                    ' row(ContractNoteColumn) throws ArgumentException when the row belongs to a
                    ' different table, because a DataRow rejects a column that is not in its own
                    ' table's Columns collection.
                    Return Me.columnContractNote
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    ' Select and Compute take string expressions, so build filters from
                    ' ExchgRateSFColumn.ColumnName. The filter text then follows the column's
                    ' current name.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranYTMColumn() As DataColumn
                Get
                    ' Wrap ColumnName in square brackets when writing an expression, as in "[" &
                    ' TranYTMColumn.ColumnName & "] > 0", so that a name with spaces or symbols
                    ' still parses.
                    Return Me.columnTranYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' Test row.IsNull(UnitFaceValueColumn) before converting the value. CType of a
                    ' DBNull value to a number or a string throws InvalidCastException.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As DataColumn
                Get
                    ' Compute("Sum([" & CummFVColumn.ColumnName & "])", filter) totals this column
                    ' over the matching rows. When no rows match, it returns DBNull, not 0.
                    Return Me.columnCummFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' Indexing by column stays correct if the columns are reordered, whereas a
                    ' hard-coded ordinal would then read a different cell. CostSCColumn.Ordinal
                    ' gives the current position if one is needed.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' To compare a pending edit with the loaded value, read row(CostFCColumn,
                    ' DataRowVersion.Original) against the Current version. Original throws
                    ' VersionNotFoundException on a row in Added state.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As DataColumn
                Get
                    ' The getter returns the field itself, so the result can be compared with Is.
                    ' For example, e.Column Is CummCostColumn in a ColumnChanged handler tells
                    ' whether this column was the one written.
                    Return Me.columnCummCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    ' DataView.Sort and the sort argument of Select are also strings. Pass
                    ' SCGrossProceedColumn.ColumnName & " DESC" to order by this column from
                    ' largest to smallest.
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As DataColumn
                Get
                    ' Setting Expression on this column turns it into a computed column. Direct
                    ' writes to it then throw ReadOnlyException, so no value should be assigned
                    ' through it while an expression is set.
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As DataColumn
                Get
                    ' DataType on this column reports the .NET type its cells hold. Assigning a
                    ' value that cannot convert to that type throws ArgumentException at the
                    ' assignment.
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    ' DataSet.Merge matches columns by ColumnName, not by this property. A source
                    ' column with a different name is added as a new column or ignored, depending
                    ' on MissingSchemaAction.
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
                Get
                    ' DefaultValue on this column fills rows made by NewRow. If no default is set,
                    ' a new row holds DBNull here until a value is assigned.
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As DataColumn
                Get
                    ' The getter has no side effects and costs one field read, so calling it
                    ' inside a loop over Rows needs no local cache for speed.
                    Return Me.columnTranProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As DataColumn
                Get
                    ' A ColumnChanging handler receives the written column in e.Column and can
                    ' replace e.ProposedValue before it is stored. Compare e.Column with
                    ' AccProceedColumn to act only on writes to this column.
                    Return Me.columnAccProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
                Get
                    ' AllowDBNull on this column decides whether a null can be stored. When it is
                    ' False, committing DBNull.Value throws NoNullAllowedException.
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As DataColumn
                Get
                    ' Caption defaults to ColumnName. Changing it alters display text only;
                    ' filters, indexers and Merge still use ColumnName.
                    Return Me.columnAccCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As DataColumn
                Get
                    ' Setting Unique to True on this column adds a UniqueConstraint to the table.
                    ' A later Add of a row with a duplicate value in this column then throws
                    ' ConstraintException.
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As DataColumn
                Get
                    ' AccTIColumn.Table gives back the owning table, so code that holds only the
                    ' column can still reach the rows. After the column is removed from Columns,
                    ' Table is Nothing.
                    Return Me.columnAccTI
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As DataColumn
                Get
                    ' To clear this cell, assign DBNull.Value through row(TranGainsColumn).
                    ' Whether the store succeeds then depends on AllowDBNull.
                    Return Me.columnTranGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As DataColumn
                Get
                    ' ExtendedProperties on this column is one shared collection. Metadata that
                    ' one caller writes there is visible to all code that uses this table.
                    Return Me.columnAccGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As DataColumn
                Get
                    ' Between BeginEdit and EndEdit, row(TranAmortAccreColumn) returns the
                    ' Proposed value. CancelEdit discards that value and restores the Current one.
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As DataColumn
                Get
                    ' Compute with Avg, Min or Max over this column skips DBNull cells. For
                    ' example, Avg over the values 2, 4 and one DBNull gives 3, not 2.
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As DataColumn
                Get
                    ' Copy and GetChanges build tables with new DataColumn objects. A row from
                    ' such a table must be read with that table's own column, because using this
                    ' one throws ArgumentException.
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As DataColumn
                Get
                    ' A single Compute call over AccExpensesColumn replaces a per-row loop in
                    ' caller code, but it still scans every row that passes the filter.
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As DataColumn
                Get
                    ' Setting ReadOnly to True on this column makes writes through the row indexer
                    ' throw ReadOnlyException. Reset it to False before any code that must update
                    ' the cell.
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As DataColumn
                Get
                    ' A DataRelation or ForeignKeyConstraint built on this column holds this same
                    ' instance. Removing the column from Columns while such a constraint exists
                    ' throws ArgumentException.
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As DataColumn
                Get
                    ' A sort string of just BrokerageFeeColumn.ColumnName orders the rows
                    ' ascending, since ASC is the default direction.
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    ' An Expression column that adds several columns, such as "[a] + [b]", yields
                    ' DBNull when any part is DBNull. Give the parts a default of 0 if a null
                    ' total is unwanted.
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    ' SetColumnError(StampDutyColumn, text) flags a bad cell without throwing.
                    ' HasErrors on the row and on the table then becomes True, and GetColumnError
                    ' reads the text back.
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    ' GetColumnsInError on a row returns the flagged columns. Each one can be
                    ' tested against CustodianFeeCCColumn with Is.
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
                Get
                    ' A DataView whose RowFilter names this column stays live. Rows leave or join
                    ' the view as their values in this column change.
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    ' If this column holds text, string comparisons in a filter follow the table's
                    ' CaseSensitive setting, which defaults to False. A filter for 'abc' then also
                    ' matches 'ABC'.
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As DataColumn
                Get
                    ' String literals in a filter must be single-quoted, with any inner single
                    ' quote doubled, as in name & " = '" & value.Replace("'", "''") & "'".
                    ' Otherwise the expression fails to parse.
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As DataColumn
                Get
                    ' MaxLength on a string column caps the length of stored text. A longer value
                    ' throws ArgumentException on assignment, and -1 means no limit.
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As DataColumn
                Get
                    ' Rows.Find searches by primary key, not by this column. To look up rows by
                    ' CustSettleID, use Select, or use a DataView sorted on this column and call
                    ' FindRows.
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As DataColumn
                Get
                    ' Each call to Select returns a new array. Rows added after the call do not
                    ' appear in an array that was already returned.
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    ' Select with no row-state argument searches current rows, including rows
                    ' still in Added state. A count of matches taken after each edit therefore
                    ' reflects the latest values.
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    ' Passing DataViewRowState.Deleted as the third argument to Select, with a
                    ' filter on this column, finds rows that were deleted but not yet accepted,
                    ' matched on their Original values.
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' A DataRelation built from this column and a column of another table requires
                    ' both to have the same DataType. The constructor rejects mismatched types.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As DataColumn
                Get
                    ' If this column holds DateTime values, date literals in a filter go between #
                    ' signs in invariant form, for example d.ToString("MM/dd/yyyy",
                    ' CultureInfo.InvariantCulture).
                    Return Me.columnProcessDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As DataColumn
                Get
                    ' If this column holds Boolean values, a filter of name & " = True" matches
                    ' only cells that hold True.
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' A name made only of letters parses without brackets. Bracketing every name,
                    ' though, lets one filter-building routine serve all columns.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    ' Removing this column from Columns does not clear the field behind this
                    ' property. The property then returns a detached column, and row(NCDColumn)
                    ' throws ArgumentException.
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' For one row per distinct value of this column, call DataView.ToTable(True,
                    ' ParcelIDColumn.ColumnName).
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    ' Writing this column on many rows raises ColumnChanging and ColumnChanged
                    ' once per row. BeginLoadData suspends notifications, index upkeep and
                    ' constraints until EndLoadData.
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    ' ReadOnly here means only that the column reference cannot be replaced
                    ' through this property. The column's settings and every cell value can still
                    ' be written.
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' If this is a DateTime column, DateTimeMode stores values as Local, Utc or
                    ' Unspecified. Changing the mode is restricted once the table has rows, so set
                    ' it before loading.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' ColumnMapping on this column controls WriteXml: Element is the default,
                    ' Attribute writes the value as an XML attribute, and Hidden leaves it out.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    ' Namespace and Prefix on this column affect only XML reading and writing.
                    ' They leave filters, indexers and Compute unchanged.
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' LIKE in a filter accepts * or % as a wildcard at the start or end of the
                    ' pattern. A wildcard in the middle makes the expression fail.
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' Convert([name], 'System.String') inside an expression changes this column's
                    ' value to another type before the comparison, so it can be compared with a
                    ' literal of a different type.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    ' IIF([name] = value, 1, 0) inside Compute's Sum counts the rows where this
                    ' column equals value.
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    ' Len in an expression counts every character without trimming, so 'ab ' has
                    ' length 3 unless Trim is applied first.
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' If this column and another are both Decimal, an Expression column that
                    ' multiplies them stays Decimal, so 1.5 times 2 gives exactly 3.0.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCProceedColumn() As DataColumn
                Get
                    ' The DataColumn stores a value exactly as assigned. A Decimal of 10.005
                    ' remains 10.005 until caller code rounds it.
                    Return Me.columnFCProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As DataColumn
                Get
                    ' Getters marked DebuggerNonUserCode are stepped over when the debugger uses
                    ' Just My Code, so stepping goes straight back to the calling line.
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids and bound-column lists,
            ''' so it is not shown as if it were a data field of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in the collection, including rows marked Deleted that
                    ' have not been through AcceptChanges. It is therefore not the number of live
                    ' unsettled transactions. An empty table returns 0, never Nothing. For
                    ' example, load five rows, delete two without accepting: Count stays 5 until
                    ' AcceptChanges, then drops to 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) instead of table.Item(i). The result is typed,
            ''' so no cast is needed at the call site.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException for a negative index or for one
                    ' at or above Count. With three rows, indexes 0 to 2 work and index 3 throws.
                    ' The CType cast assumes every row in this table is a
                    ' pv_LorvoVexPositionTrnSelectUnSettleTrnRow. A row of any other type makes it
                    ' throw InvalidCastException instead of returning Nothing. A row that is
                    ' marked Deleted but not yet accepted is still returned here, and reading its
                    ' current values throws DeletedRowInaccessibleException, so check RowState
                    ' first when deletions may be pending.
                    Return CType(Me.Rows(index),pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers get the typed row through this handler type rather than a plain DataRow.
            ''' By their names, the Changing and Deleting events pair with the moment before a
            ''' change and the Changed and Deleted events with the moment after it, matching the
            ''' base DataTable row events. Use the Changing or Deleting form if a handler needs to
            ''' reject the change by throwing.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanging As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' When the after-change event runs, the row already holds its new values. To compare
            ''' with the loaded value, read it through DataRowVersion.Original when the row has that
            ''' version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowChanged As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' On the before-deletion event the row still reads normally through the Current
            ''' version. This is the last point to copy values that are needed after the delete.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleting As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' On the after-deletion event the row's values must be read with
            ''' DataRowVersion.Original. A row deleted while still in Added state has no Original
            ''' version and becomes Detached instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pv_LorvoVexPositionTrnSelectUnSettleTrnRowDeleted As pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Overloads is required because this name has more than one signature. Removing it
            ''' changes how the overloads bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addpv_LorvoVexPositionTrnSelectUnSettleTrnRow(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
                ' DataRowCollection.Add throws ArgumentNullException when the row is Nothing. It
                ' throws ArgumentException when the row already belongs to this table or to
                ' another table, so the row should come from this table's NewRow and not yet be
                ' added. Any constraint set on the table is checked at this point, so a duplicate
                ' key or a null in a non-null column fails here with an exception and the row is
                ' not added. A row that gets in has RowState Added until AcceptChanges is called.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
