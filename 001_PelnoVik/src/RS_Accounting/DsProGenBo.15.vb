Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
        
        ''' <summary>
        ''' Each Column property returns the DataColumn stored for one field of this table. Passing
        ''' that object to row(column) or row.IsNull(column) avoids a lookup by name string, so a
        ''' renamed column cannot leave a silent string mismatch behind. The column belongs to this
        ''' table only, and using it with a row from another table throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As DataColumn
            Get
                ' A null cell reads back as DBNull.Value, not Nothing. Test
                ' row.IsNull(DurationColumn) before converting the value. Under Option Strict Off
                ' a direct conversion compiles, but it fails at run time when the cell holds
                ' DBNull.
                Return Me.columnDuration
            End Get
        End Property
        
        ''' <summary>
        ''' This property has no setter, so callers cannot swap the column object. They can still
        ''' change properties of the DataColumn it returns, such as Caption or DefaultValue, and
        ''' those changes apply to the whole table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As DataColumn
            Get
                ' The same object comes back on every call. Inside a ColumnChanging or
                ' ColumnChanged handler, testing e.Column Is MaturityProfitColumn tells which
                ' field was written.
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this getter when Just My Code is on, so
        ''' stepping into a column property lands back in the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                ' Reading row(qInvTypeColumn) returns Object. Under Option Strict Off, assigning
                ' it to a typed variable converts late, so a value of the wrong type fails at that
                ' assignment, not here.
                Return Me.columnqInvType
            End Get
        End Property
        
        ''' <summary>
        ''' Select and DataView.RowFilter take the column's name as text. Building that text from
        ''' BCCColumn.ColumnName keeps the filter in step with the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                ' Setting ColumnName on the returned object renames the column inside this table.
                ' Any filter, sort or expression string that still uses the old name then fails
                ' when it is evaluated.
                Return Me.columnBCC
            End Get
        End Property
        
        ''' <summary>
        ''' The column's DataType decides what a cell accepts. Writing a value that cannot be
        ''' converted to that type throws ArgumentException at the assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                ' KeyInDate and KeyInDate1 are separate columns. Column names must be unique
                ' within a table, so the suffix is part of the name and does not mark a copy. The
                ' two columns may hold different values, and one cannot stand in for the other.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' row(KeyInByColumn, DataRowVersion.Original) reads the value as it stood at the last
        ''' AcceptChanges, so a caller can compare it with the current value before saving.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                ' A newly Added row has no Original version. Asking for this column with
                ' DataRowVersion.Original on such a row throws, so test row.HasVersion first.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' The Ordinal of the returned column is its position in Columns, so
        ''' row(qStockCode1Column.Ordinal) reaches the same cell by index. The ordinal shifts if an
        ''' earlier column is removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCode1Column() As DataColumn
            Get
                ' qStockCode1 and qStockCode2 are independent columns, and neither is filled from
                ' the other by any code in this class.
                Return Me.columnqStockCode1
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access through this property does not depend on the column's name. DataSet.Merge,
        ''' ReadXml and DataTable.Load match columns by name string, though, so a rename still
        ''' affects them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As DataColumn
            Get
                ' If AllowDBNull is False on this column, storing DBNull.Value through it throws
                ' NoNullAllowedException. Check the flag before clearing a cell.
                Return Me.columnqEqtLink
            End Get
        End Property
        
        ''' <summary>
        ''' NewRow copies the column's DefaultValue into each new row. A row added without setting
        ''' this field gets that default, which is DBNull unless DefaultValue was changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As DataColumn
            Get
                ' Columns("qBndLink") looks the column up by name and falls back to a
                ' case-insensitive match. This property returns the exact object with no lookup.
                Return Me.columnqBndLink
            End Get
        End Property
        
        ''' <summary>
        ''' When MaxLength is set on a string column, assigning a longer string throws. The value -1
        ''' means no limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As DataColumn
            Get
                ' The Table property of the returned DataColumn points back to this table, so code
                ' holding only the column can find its owner.
                Return Me.columnqCshLink
            End Get
        End Property
        
        ''' <summary>
        ''' Compute on this table, as in Compute("Count(...)", filter), also takes the column by
        ''' name text. Build that text from qDerLinkColumn.ColumnName rather than from a literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As DataColumn
            Get
                ' The getter only returns a stored field, so calling it inside a loop over many
                ' rows costs no lookup.
                Return Me.columnqDerLink
            End Get
        End Property
        
        ''' <summary>
        ''' Whether duplicates are allowed depends on the column's Unique flag and the table's
        ''' constraints. When Unique is True, a second row with an equal value throws
        ''' ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataType on the returned column can be changed only while the table holds no data. Once
        ''' rows hold values, the change throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' Caption on the returned column defaults to its ColumnName and is what bound grids show
        ''' as a header. Changing it alters the header without affecting filters or sorts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Sort takes the name too, as in view.Sort = StockNameColumn.ColumnName &amp; "
        ''' ASC". String values are compared under the table's CaseSensitive and Locale settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Expression on the returned column turns it into a computed, read-only column.
        ''' Writing to it through a row then throws ReadOnlyException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' A ColumnChanging handler for this field can replace e.ProposedValue, or throw to reject
        ''' the write, before the value is stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductType1Column() As DataColumn
            Get
                Return Me.columnqProductType1
            End Get
        End Property
        
        ''' <summary>
        ''' A filter literal is converted to the column's DataType before comparison. The same
        ''' filter text can therefore match differently on a numeric column and on a string column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        ''' <summary>
        ''' DataRelation and ForeignKeyConstraint constructors accept DataColumn objects. Passing
        ''' this property ties a relation to this exact column rather than to a name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        ''' <summary>
        ''' row.IsNull with this column reads the default version, so on a Deleted row it throws
        ''' like any other read. Use IsNull(column, DataRowVersion.Original) there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        ''' <summary>
        ''' Between row.BeginEdit and EndEdit, writes to this column are held as the Proposed
        ''' version. CancelEdit discards them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSector1Column() As DataColumn
            Get
                Return Me.columnqIntSector1
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges on an edited row restores this column to its Original value. On an Added
        ''' row it detaches the row instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges copies the current value of this column into Original. After that,
        ''' GetChanges no longer reports the row unless it is edited again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' For string values, the table's CaseSensitive setting, False by default, decides whether
        ''' a filter on this column matches values that differ only in letter case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' A filter on this field must use a literal that converts to the column's DataType.
        ''' InactiveColumn.DataType shows that type at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView's RowStateFilter defaults to CurrentRows, so a deleted row leaves a view
        ''' sorted on this column even while the table's Count still includes it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        ''' <summary>
        ''' Nothing in this getter checks the range of stored values. Any check must happen in a
        ''' ColumnChanging handler or in the caller before the write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies a row into another table by matching column names. The target needs a
        ''' column with this same name for the value to arrive.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Load maps reader fields to columns by name. A source field named differently
        ''' leaves this column at its default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        ''' <summary>
        ''' WriteXml emits this column under its ColumnName, and ReadXml reads it back by that name,
        ''' so the name string matters for saved files.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDate1Column() As DataColumn
            Get
                ' This is a different column from KeyInDateColumn. Choose the one you mean and do
                ' not treat them as interchangeable.
                Return Me.columnKeyInDate1
            End Get
        End Property
        
        ''' <summary>
        ''' Writing through this column moves an Unchanged row to Modified. From then on,
        ''' GetChanges(DataRowState.Modified) includes that row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInBy1Column() As DataColumn
            Get
                ' This is a different column from KeyInByColumn. The same rule as for the
                ' KeyInDate pair applies.
                Return Me.columnKeyInBy1
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping on the returned column decides whether WriteXml writes it as an element,
        ''' an attribute or not at all. Element is the default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Aggregates in Compute, such as Avg, skip DBNull cells. Rows with no value in this column
        ''' therefore do not pull an average toward zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        ''' <summary>
        ''' A filter such as "IDSource = value" does not match a DBNull cell. Use IS NULL in the
        ''' expression to find rows where this field is empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property
        
        ''' <summary>
        ''' When several columns have similar names, reading ColumnName from the object a variable
        ''' holds at run time shows which one is in use.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLink1Column() As DataColumn
            Get
                ' qDerLink1 is a separate column from qDerLink. Reading one when the other was
                ' meant gives no error, only the wrong value.
                Return Me.columnqDerLink1
            End Get
        End Property
        
        ''' <summary>
        ''' Find and FindRows on a DataView sorted by this column match values exactly, using the
        ''' table's case and locale rules for strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCode2Column() As DataColumn
            Get
                ' See qStockCode1Column. This column is separate, and a value written to one of
                ' them does not appear in the other.
                Return Me.columnqStockCode2
            End Get
        End Property
        
        ''' <summary>
        ''' Clone creates a table with the same schema but new DataColumn objects, so this property
        ''' from the original table cannot address rows of the clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerTypeColumn() As DataColumn
            Get
                Return Me.columnqDerType
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Copy duplicates both schema and data. Edits to the copy's rows do not change
        ''' the cells read through this column here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Setting ReadOnly to True on the returned column makes any later write through a row
        ''' throw ReadOnlyException, including writes from other code that shares this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds DateTime values, its DateTimeMode controls how they are serialized
        ''' and whether a time zone offset is kept.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDate1Column() As DataColumn
            Get
                Return Me.columnMaturityDate1
            End Get
        End Property
        
        ''' <summary>
        ''' Multiplying two cells read as Object under Option Strict Off uses late binding, so a
        ''' DBNull in either cell throws InvalidCastException. Test both with IsNull before doing
        ''' the arithmetic.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultiple1Column() As DataColumn
            Get
                Return Me.columnfPriceMultiple1
            End Get
        End Property
        
        ''' <summary>
        ''' A row from NewRow is detached and not yet counted. Its cell for this column can be set
        ''' before Rows.Add, and constraints on the column are checked at Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractMultipleColumn() As DataColumn
            Get
                Return Me.columniContractMultiple
            End Get
        End Property
        
        ''' <summary>
        ''' Compute("Sum(...)", filter) returns DBNull when no row matches. Convert the result only
        ''' after checking for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpotMthDepColumn() As DataColumn
            Get
                Return Me.columnmnSpotMthDep
            End Get
        End Property
        
        ''' <summary>
        ''' Unless a constraint forbids it, two rows can hold the same value here. DataView.Find
        ''' then returns only one row index, so use FindRows when duplicates matter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnBackMthDepColumn() As DataColumn
            Get
                Return Me.columnmnBackMthDep
            End Get
        End Property
        
        ''' <summary>
        ''' BeginLoadData suspends constraint checks and index upkeep while many rows load.
        ''' EndLoadData rechecks the constraints and throws if one is violated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpreadDepColumn() As DataColumn
            Get
                Return Me.columnmnSpreadDep
            End Get
        End Property
        
        ''' <summary>
        ''' In ascending order, a DataView sort on this column places DBNull values before all other
        ''' values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnClearingFeeColumn() As DataColumn
            Get
                Return Me.columnmnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, comparing an Object cell with a number converts at run time. A
        ''' String such as "10" is compared numerically, not as text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMaxContractLimitColumn() As DataColumn
            Get
                Return Me.columniMaxContractLimit
            End Get
        End Property
        
        ''' <summary>
        ''' Filter expressions may wrap any column name in square brackets, as in
        ''' "[vaOptType_PutCall] IS NULL". Brackets are required only when a name has spaces or
        ''' special characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_PutCallColumn() As DataColumn
            Get
                ' The underscore is part of the property name, and vaOptType_AE follows the same
                ' pattern. Address these columns through the properties rather than through typed
                ' name strings.
                Return Me.columnvaOptType_PutCall
            End Get
        End Property
        
        ''' <summary>
        ''' This column is read and written apart from vaOptType_PutCall. A row may hold a value in
        ''' one and DBNull in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_AEColumn() As DataColumn
            Get
                Return Me.columnvaOptType_AE
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds floating-point values, an equality filter matches only exact
        ''' values. A stored value with rounding error will miss a typed literal, so compare against
        ''' a range instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fStrikePriceColumn() As DataColumn
            Get
                Return Me.columnfStrikePrice
            End Get
        End Property
        
        ''' <summary>
        ''' This property creates no DataRelation. A link from this field to another table exists
        ''' only if one is added to the DataSet's Relations or the table's Constraints.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaLinkedAssetColumn() As DataColumn
            Get
                Return Me.columnvaLinkedAsset
            End Get
        End Property
        
        ''' <summary>
        ''' Rounding of values read here is left to the caller. Math.Round defaults to
        ''' round-half-to-even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fIntRateColumn() As DataColumn
            Get
                Return Me.columnfIntRate
            End Get
        End Property
        
        ''' <summary>
        ''' If this column stores DateTime values, a comparison in Select needs the literal wrapped
        ''' in # signs, and that literal is parsed in the invariant culture.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLCDColumn() As DataColumn
            Get
                Return Me.columndtLCD
            End Get
        End Property
        
        ''' <summary>
        ''' A date read from this column keeps whatever time part was stored. To compare calendar
        ''' days only, take .Date on both sides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtNCDColumn() As DataColumn
            Get
                Return Me.columndtNCD
            End Get
        End Property
        
        ''' <summary>
        ''' With CaseSensitive False, a filter on this column matches "abc" to "ABC". A VB =
        ''' comparison in code does not, under the default Option Compare Binary.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' Copying a value from this cell to another row's cell of the same DataType passes the
        ''' Object through, so no conversion step is needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaFloatIndexColumn() As DataColumn
            Get
                Return Me.columnvaFloatIndex
            End Get
        End Property
        
        ''' <summary>
        ''' Dividing by a value from this column needs a zero check. Integer division with \ by zero
        ''' throws DivideByZeroException, while / on Doubles gives Infinity.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iFrecuencyColumn() As DataColumn
            Get
                ' Keep the spelling of this property name as written, because callers compile
                ' against it and renaming it breaks them.
                Return Me.columniFrecuency
            End Get
        End Property
        
        ''' <summary>
        ''' A Select Case on the Object read from this cell compares it at run time. A DBNull value
        ''' fails at the first Case test.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasisColumn() As DataColumn
            Get
                Return Me.columnBasis
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to a cell through this column stores DBNull, so reading the cell back
        ''' gives DBNull.Value, not Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFloatCurrencyColumn() As DataColumn
            Get
                Return Me.columnqFloatCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' The column accepts any value of its DataType and enforces no list of allowed values.
        ''' Code that branches on it needs a Case Else for unexpected values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iCalcMethodColumn() As DataColumn
            Get
                Return Me.columniCalcMethod
            End Get
        End Property
        
        ''' <summary>
        ''' Stored text is not trimmed or normalised here. Two values that differ only in case or
        ''' spacing count as different keys in a Dictionary built from this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        ''' <summary>
        ''' A cell keeps only the precision of its DataType. Decimal holds up to 28 or 29
        ''' significant digits and Double about 15, so a value passed through a Double column may
        ''' change in its last digits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        ''' <summary>
        ''' Compute("Sum(...)") totals values in the column's DataType. A long sum of Double values
        ''' can carry rounding error in its last digits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
            Get
                Return Me.columnAccruedInterestSC
            End Get
        End Property
        
        ''' <summary>
        ''' AccIntFx is stored apart from DrAccIntFx and CrAccIntFx. Writing one of them leaves the
        ''' others as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccIntFxColumn() As DataColumn
            Get
                Return Me.columnAccIntFx
            End Get
        End Property
        
        ''' <summary>
        ''' For example, a row holding 7 here and 3 in CrAccIntFx keeps 7 and 3 after 12 is written
        ''' to AccIntFx. No sum or difference is computed for any of the three.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAccIntFxColumn() As DataColumn
            Get
                ' DrAccIntFx, CrAccIntFx and AccIntFx are three stored columns. Nothing in this
                ' class recalculates one when another changes, so update each one you rely on.
                Return Me.columnDrAccIntFx
            End Get
        End Property
        
        ''' <summary>
        ''' RowFilter can combine this column with others, as in "CrAccIntFx &gt; 0 AND DrAccIntFx
        ''' &gt; 0". Each name in the filter must match an existing column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAccIntFxColumn() As DataColumn
            Get
                Return Me.columnCrAccIntFx
            End Get
        End Property
        
        ''' <summary>
        ''' Filters and sorts must spell this column name exactly as stored. An unknown name fails
        ''' when evaluated, with an error naming the missing column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
            Get
                Return Me.columnAmortAccreationSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreFXColumn() As DataColumn
            Get
                Return Me.columnAmortAccreFX
            End Get
        End Property
        
        ''' <summary>
        ''' For example, with 4 in this column and 6 in CrAmortAccreFX, AmortAccreFX still holds
        ''' only what was last written to it. Nothing adds or subtracts the two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
            Get
                ' The same holds for DrAmortAccreFX, CrAmortAccreFX and AmortAccreFX. Each is read
                ' and written on its own.
                Return Me.columnDrAmortAccreFX
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrAmortAccreFXColumn() As DataColumn
            Get
                Return Me.columnCrAmortAccreFX
            End Get
        End Property
        
        ''' <summary>
        ''' The column accepts any value of its DataType. Test for DBNull as well as for each value
        ''' the caller expects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ECLTestColumn() As DataColumn
            Get
                Return Me.columnECLTest
            End Get
        End Property
        
        ''' <summary>
        ''' Events raised by a write here carry this column in e.Column, so a handler can act on
        ''' this field alone by testing e.Column Is ValMethodColumn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        ''' <summary>
        ''' With DrWTHTax at 5 and CrWTHTax at 2, WTHTax still reads whatever was last stored in it.
        ''' The code here derives no value such as 3 from the other two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxColumn() As DataColumn
            Get
                Return Me.columnWTHTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrWTHTaxColumn() As DataColumn
            Get
                ' DrWTHTax, CrWTHTax and WTHTax are likewise independent stored columns. Writing
                ' one does not update the others.
                Return Me.columnDrWTHTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrWTHTaxColumn() As DataColumn
            Get
                Return Me.columnCrWTHTax
            End Get
        End Property
        
        ''' <summary>
        ''' Passing ColumnName from this property into filters avoids hand-typing a long name, where
        ''' a misspelling would fail only at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
            Get
                Return Me.columnCshMstAccruedValuation
            End Get
        End Property
        
        ''' <summary>
        ''' The value read here is whatever the last write stored. No expression or handler in this
        ''' class ties it to another column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqFCColumn() As DataColumn
            Get
                Return Me.columnPreAcqFC
            End Get
        End Property
        
        ''' <summary>
        ''' CStr on a DBNull cell throws InvalidCastException, so check IsNull before joining text
        ''' from this column with &amp;.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLPrefixColumn() As DataColumn
            Get
                Return Me.columnGLPrefix
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Find works only on primary key columns. To locate rows by this field, use Select or
        ''' a DataView sorted on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        ''' <summary>
        ''' Select returns a fixed array of rows. Rows added later with a matching value in this
        ''' column are not in that array, so run Select again after edits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFLinkColumn() As DataColumn
            Get
                Return Me.columnqUTFLink
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethod1Column() As DataColumn
            Get
                ' ValMethod1 is separate from ValMethod. A row may hold different values in the
                ' two columns.
                Return Me.columnValMethod1
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids. Code can still call it, and
        ''' it returns the same number as Rows.Count with no filtering.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes every row still in the collection, and that covers rows
                ' marked Deleted that AcceptChanges has not yet removed. For example, load five
                ' Unchanged rows and call Delete on one: Count stays 5 until AcceptChanges, then
                ' drops to 4. A row that was Added and then deleted leaves the collection at once.
                ' On an empty table this is 0, so a loop from 0 to Count - 1 does not run.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, this lets callers write table(i) in place of table.Item(i). The
        ''' result is already the typed row, so no cast is needed on each read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Get
                ' The cast returns the row object that Rows holds, not a copy, so edits made
                ' through it change this table directly. An index outside 0 to Count - 1 throws
                ' instead of returning Nothing. A row in the Deleted state is still returned here.
                ' Reading its fields then throws DeletedRowInaccessibleException unless
                ' DataRowVersion.Original is asked for, so check RowState before reading a row
                ' taken by index.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Both events use the same typed handler delegate, so a subscriber needs no cast to reach
        ''' the row. Handlers run on the thread that makes the row change, and a slow handler slows
        ''' every edit made to this table.
        ''' </summary>
        ''' <summary>
        ''' Anything done here runs after the change. Changing a row of this same table inside the
        ''' handler raises the events again, so guard against recursion.
        ''' </summary>
    End Class
    
End Class
End Namespace
