Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' Each ...Column property returns the DataColumn held in its backing field. Repeated
            ''' calls give the same object as long as the field is not reassigned, so the result can
            ''' be cached and compared by reference. Indexing a row with this object, as in
            ''' row(table.CostFCColumn), skips the by-name lookup. A rename of the property then
            ''' fails at compile time, where a string name would only fail at run time. The getter
            ''' returns Nothing while the field is unassigned. DebuggerNonUserCode makes the
            ''' debugger step over these getters when Just My Code is on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' DataColumn is a reference type, so this hands out the column itself. A
                    ' change to its Caption, DefaultValue or AllowDBNull affects the table and
                    ' every row, not a private copy.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Any cell in these columns may hold DBNull.Value rather than Nothing. Test
            ''' row.IsNull(DevCostFCColumn) before converting, because converting DBNull.Value to a
            ''' number or string throws InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' Passing DevCostFCColumn to the indexer of a row from another table throws
                    ' ArgumentException, because a DataRow accepts only DataColumn objects that
                    ' belong to its own table.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' ReadOnly here only stops the property itself from being assigned. The DataColumn it
            ''' returns keeps writable settings such as Caption, ReadOnly and Expression.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' Columns("status") would find the same column, because name lookup ignores
                    ' case unless two column names differ only by case. This property skips that
                    ' lookup entirely.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' A column's DataType cannot be changed once the table holds rows with data, so any
            ''' change to the type of this column must be made before loading.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' row(BookValueColumn, DataRowVersion.Original) reads the value as it stood
                    ' before the last edit. An Added row that was never accepted has no Original
                    ' version, and the call throws VersionNotFoundException.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal on this column is its zero-based position in Columns at the moment it is
            ''' read. SetOrdinal on any column shifts the Ordinal of the columns between the old and
            ''' new positions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' Rows.Add with an array of values fills cells by position, so the value meant
                    ' for this column must sit at index BookValue1IntColumn.Ordinal in that array.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' Compute("Sum(MarketValueSC)", "") totals this column over all rows. Rows holding 10
            ''' and 15 give 25, and a table with no rows gives DBNull.Value rather than 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Expression on this column makes it a computed column, for example "A * B"
            ''' over two other columns. After that its values are derived and cannot be assigned row
            ''' by row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False makes any later assignment of DBNull.Value here throw
            ''' NoNullAllowedException. The setting itself fails at once if existing rows already
            ''' hold DBNull in this column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on this column is placed into each row created by NewRow. Such rows
            ''' start with it instead of DBNull.Value until something else is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, assignments to this and other columns are held as the
            ''' Proposed version. RowChanging and RowChanged then fire once at EndEdit, and
            ''' CancelEdit drops the pending values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' The table's ColumnChanging event reports this column in e.Column. A handler can
            ''' overwrite e.ProposedValue to change what gets stored before the value is written.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges on a row restores the Original value in this column and all others.
            ''' AcceptChanges instead makes the current value the new Original.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' SetColumnError(CRGainsStockColumn, message) attaches an error text to this one cell.
            ''' The row's HasErrors is then True until ClearErrors or an empty message removes it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' A RowFilter such as "UnrealisedGainsExchg &lt; 0" leaves out rows where this column
            ''' is DBNull, because a comparison with a null value is never true.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' In an expression, ISNULL(name, 0) returns 0 wherever this column is DBNull, before
            ''' the rest of the expression is evaluated.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' table.Select(filter, sort) returns an array that is fixed when the call returns.
            ''' Rows added, deleted or edited in this column afterwards do not change which rows the
            ''' array holds.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted by "ValGains DESC" lists the largest value first. Unlike an array
            ''' from Select, its order follows later edits to this column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on this column adds a UniqueConstraint to the table. This
            ''' fails if two rows already share a value, and later duplicates throw
            ''' ConstraintException while constraints are enforced.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName, and grid controls bound to the table show Caption in
            ''' headers. Setting it changes the visible heading without affecting lookups or
            ''' expressions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds text, comparisons in Select and RowFilter follow the table's
            ''' CaseSensitive setting. That setting is False by default, so a filter for 'abc' also
            ''' matches 'ABC'.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml names this column's element after ColumnName. Setting ColumnMapping to
            ''' MappingType.Attribute writes it as an attribute of the row element, and
            ''' MappingType.Hidden leaves it out.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' table.GetChanges returns a separate table holding only added, modified or deleted
            ''' rows, with this column included for each. It returns Nothing when no row has
            ''' changed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' IsNull(AccruedInterestColumn, DataRowVersion.Original) tests the pre-edit value
            ''' rather than the current one. That tells whether an edit turned this cell into DBNull
            ''' or out of it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove on this column fails while a constraint or another column's
            ''' Expression refers to it. After a successful removal the column's Table property is
            ''' Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn.Table returns the owning table, so code handed only this column can still
            ''' reach the table. A column not yet added to any table returns Nothing there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' Setting table.PrimaryKey to an array holding this column lets Rows.Find(value)
            ''' search on it. Without a primary key, Find throws MissingPrimaryKeyException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation that pairs this column with a column in another table requires both
            ''' to have the same DataType. Creating the relation fails if they differ.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches columns by ColumnName, not by object. Merging another DataSet with a
            ''' same-named column therefore fills this column even though the two DataColumn objects
            ''' differ.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ItemArray returns and accepts cell values in Ordinal order, so this column's value
            ''' sits at index DiminutionColumn.Ordinal in that array.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' A LIKE pattern on this column in a filter allows the * or % wildcard only at the
            ''' start or end. A pattern such as 'a*b' is rejected with an error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' An IN list in a filter, such as "CRDiminution IN (1, 2)", matches a row when this
            ''' column equals any value in the list.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Text literals in a RowFilter or Select expression go in single quotes, and a quote
            ''' inside the value must be doubled. The value A'B is written 'A''B'.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultView.ToTable(True, qIntSectorColumn.ColumnName) returns a new table with one
            ''' row per distinct value of this column. That lists the values actually present.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' A sort string can name several columns, such as "qRank ASC, StockName ASC". Rows
            ''' tied on this column are then ordered by the next column named.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' Setting DataColumn.ReadOnly to True makes assignment to this column throw
            ''' ReadOnlyException for rows already in the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' With AutoIncrement on, each new row is filled from AutoIncrementSeed, stepping by
            ''' AutoIncrementStep. Seed -1 with step -1 gives -1, -2, -3, which stays apart from
            ''' positive values loaded from a store.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Clone on the table copies the column definitions, this one included, but no rows.
            ''' Copy copies both the columns and the rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' ImportRow keeps the source row's RowState and its Original and Current values in
            ''' this column. A new row added through Rows.Add always starts as Added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The underscore in this name may be used as-is in filter and sort expressions. Only
            ''' names with spaces, operators or similar characters need brackets, as in [A B].
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnChanged runs after the value in this column is stored, so a handler there sees
            ''' the new value in e.Row and cannot block it. Checks that must refuse a value belong
            ''' in ColumnChanging.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning to this column in an Unchanged row turns its RowState to Modified. It
            ''' returns to Unchanged only after AcceptChanges or RejectChanges.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on this column is a collection for application data. Values
            ''' stored there stay with the column object and do not affect rows, filters or
            ''' constraints.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting the DataSet's EnforceConstraints to False suspends unique and foreign-key
            ''' checks on this column along with the rest. Turning it back on rechecks every row and
            ''' throws ConstraintException if any row fails.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Namespace and Prefix on this column change only the XML name it is written under.
            ''' They play no part in lookups by ColumnName.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' A ForeignKeyConstraint that uses this as its child column rejects an assignment when
            ''' no parent row holds the same value, as long as constraints are enforced.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' IIF(condition, a, b) in an Expression returns a or b for each row, so a computed
            ''' column can branch on this column's value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' A computed column such as "fPriceMultiple * fRefPrice" is recalculated in a row
            ''' whenever either source column changes in that row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn can belong to only one Columns collection, and adding this column to a
            ''' second table throws ArgumentException. Use Clone on the table or create a new column
            ''' instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Max and Min in Compute, as in "Max(iDelta)", return DBNull.Value when no row
            ''' qualifies, the same as Sum.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds dates, date literals in a filter go between # signs in the
            ''' invariant culture's format, not in single quotes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Contains(KeyInByColumn.ColumnName) tells whether another table, such as one
            ''' from ToTable or ReadXml, still has this column before it is indexed by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Expr1 through Expr6 are told apart only by their number. Pick them through these
            ''' properties rather than by ordinal in Columns, because an ordinal depends on the
            ''' order in which the columns were added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As DataColumn
                Get
                    ' DataTable.Load matches incoming fields to existing columns by name. The
                    ' field feeding this column must therefore carry the same name as its
                    ' ColumnName.
                    Return Me.columnExpr1
                End Get
            End Property
            
            ''' <summary>
            ''' Rows are kept in insertion order, not sorted by this or any column. Ordering comes
            ''' only from a DataView Sort or the sort argument of Select.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' RowFilter "qBndLink IS NOT NULL" keeps only rows with a value in this column. IS
            ''' NULL and IS NOT NULL are the forms that test for DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRowView from a DataView reads this column by name or index, as
            ''' view(i)(qCshLinkColumn.ColumnName). The underlying row is reached through
            ''' DataRowView.Row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' When this column is part of a DataRelation, GetParentRow and GetChildRows find
            ''' related rows by comparing its value with the paired column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' DataView RowFilter and Sort expressions, and DataTable.Select, take column names as
            ''' text. Pass ISINCodeColumn.ColumnName there instead of a typed literal, so the
            ''' expression follows the column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' Rows holding the same value in this column are neither merged nor rejected
                    ' unless a Unique or primary-key constraint is placed on it.
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView's RowFilter combines with its RowStateFilter, so a view can show, for
            ''' example, only Modified rows whose value in this column matches.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' When this column's DataType is String, MaxLength caps the text length, and a longer
            ''' value is rejected on assignment. The default of -1 means no limit, and the setting
            ''' is ignored for other types.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' SUBSTRING in an expression counts from 1, so SUBSTRING(Description, 1, 3) takes the
            ''' first three characters of this column. LEN and TRIM also work on it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' A RowFilter that names a column missing from the table throws EvaluateException when
            ''' the filter is set. A renamed column breaks filters still written with its old name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr2Column() As DataColumn
                Get
                    Return Me.columnExpr2
                End Get
            End Property
            
            ''' <summary>
            ''' The second argument of Compute is a filter. Compute("Sum(IssuedSize)", "Inactive =
            ''' False") totals this column over the matching rows only.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' With a multi-column primary key, Rows.Find takes an Object array in PrimaryKey
            ''' order. If this column is part of such a key, its value goes at its index there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted on this column can call FindRows(value) to get every row holding
            ''' that value, using the view's sort index.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnName can be changed at run time. Filters, sort strings and XML names then use
            ''' the new name, while code going through this property still reaches the same column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr3Column() As DataColumn
                Get
                    Return Me.columnExpr3
                End Get
            End Property
            
            ''' <summary>
            ''' When a relation links the tables, an Expression in a child table can read this
            ''' column as Parent.qAssetAccType or Parent(relationName).qAssetAccType. The relation
            ''' must exist before that expression is set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(False, name1, name2) builds a new table holding only the named
            ''' columns, such as this one, in the order listed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Edits to this column raise the DataView's ListChanged, so bound controls refresh.
            ''' BeginLoadData turns off notifications, index upkeep and constraints during bulk
            ''' loads until EndLoadData.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds Boolean values, a filter can test it as "Inactive = False".
            ''' That keeps only rows where the flag is False and leaves out DBNull cells.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView's Count includes only rows that pass its RowFilter and RowStateFilter.
            ''' Filtering on this column lowers the view's Count while the table's Count stays the
            ''' same.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' A value assigned to this column is converted to the column's DataType. A value that
            ''' cannot convert, such as text in a numeric column, throws ArgumentException naming
            ''' the column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' Select(filter, sort, DataViewRowState.ModifiedOriginal) evaluates the filter against
            ''' this column's Original values instead of the current ones.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView reapplies its RowFilter whenever a row changes. A row whose value in this
            ''' column is edited so it no longer matches leaves the view at once.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Convert(Expr4, 'System.String') in an expression turns this column's value into text
            ''' for comparison or joining. The type name must be the full System name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr4Column() As DataColumn
                Get
                    Return Me.columnExpr4
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with RowStateFilter set to Deleted lists rows removed by Delete, and
            ''' reading this column through that view returns the Original value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr5Column() As DataColumn
                Get
                    Return Me.columnExpr5
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml with XmlWriteMode.WriteSchema records this column's DataType, so ReadXml
            ''' can restore it. Without the schema, ReadXml infers columns as strings.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr6Column() As DataColumn
                Get
                    Return Me.columnExpr6
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Clear removes every row and leaves this column, the other columns and the
            ''' constraints in place. Reset also removes columns and relations.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Remove takes a row out at once with no Deleted state. GetChanges then cannot
            ''' report it, and its Original value in this column is lost.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTypeColumn() As DataColumn
                Get
                    Return Me.columnqCshType
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds text, sorting it through a DataView follows the table's Locale
            ''' for culture order. CaseSensitive decides whether upper and lower case sort as equal.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignBnkColumn() As DataColumn
                Get
                    Return Me.columnForeignBnk
                End Get
            End Property
            
            ''' <summary>
            ''' The getter is a single field read, so calling it inside a loop over many rows costs
            ''' nothing extra. There is no need to copy the column into a local for speed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Tables produced by Copy or Clone hold new DataColumn objects, distinct from this one
            ''' even though their names match.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    ' Comparing two DataColumn references with Is is true only for the very same
                    ' column object. A column from another table with the same name does not
                    ' match, so use ColumnName when matching across tables or DataSets.
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids, so it is not offered
            ''' next to the column properties as if it were a field of the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is the DataRowCollection count, which still includes rows marked
                    ' Deleted until AcceptChanges runs. For example, five loaded rows with one
                    ' Delete() call still give 5 here, and 4 after AcceptChanges. A row that was
                    ' only Added and never accepted is removed at once by Delete, so in that case
                    ' the count drops to 4 immediately. Loops that use this as an upper bound must
                    ' skip Deleted rows themselves.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) instead of table.Item(i), and both forms go
            ''' through the same index check and cast.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException when index is below zero or not
                    ' below Count. With Count = 3 the valid indexes are 0, 1 and 2, and 3 throws.
                    ' CType then throws InvalidCastException if the stored row is not a
                    ' pvLorvoVexPositionMstHstGetCashHoldingSelectRow. The row returned may be in the
                    ' Deleted state, and reading its current values then throws
                    ' DeletedRowInaccessibleException, so check RowState first or read the
                    ' Original version.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' A handler must match the
            ''' pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler signature, not the
            ''' general DataRowChangeEventHandler one. Raising an event with no handler attached
            ''' does nothing, so no subscriber is required. A handler added with AddHandler stays
            ''' referenced by this table until RemoveHandler, which keeps its target alive as long
            ''' as the table.
            ''' </summary>
            ''' <summary>
            ''' This is a separate event from the Changing one. A handler attached to one is not
            ''' called for the other, so code that needs both must subscribe to each.
            ''' </summary>
        End Class
        
    End Class
    
End Namespace
