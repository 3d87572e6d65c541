Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over these accessors when Just
            ''' My Code is on, so stepping into a column read lands in the caller's next statement.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Indexing a row with the DataColumn returned here skips the lookup by column
                    ' name that a string index needs on every access. Cache the column once
                    ' outside a loop over rows rather than passing its name each time.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' The getter does no lookup in Columns and simply returns whatever columnqMasterID
            ''' holds, so if that field had not been assigned the property would return Nothing, and
            ''' indexing a row with Nothing raises ArgumentNullException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' Pass this column object to row(column), row.IsNull(column) or row(column,
                    ' DataRowVersion.Original). A DataColumn that belongs to another table makes
                    ' the row indexer raise ArgumentException, even if its name is the same.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    ' A null value reads back as DBNull.Value, not Nothing. With Option Strict
                    ' Off, converting DBNull.Value implicitly to a String, number or date raises
                    ' InvalidCastException at run time, so test row.IsNull(qProductTypeColumn)
                    ' first.
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' The property name and the column's ColumnName need not match. When you build a
            ''' Select, RowFilter, Sort or Compute string, take PurchaseDateColumn.ColumnName rather
            ''' than typing the name, so the expression follows the column's actual name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning through row(MarketValueDateColumn) raises the table's ColumnChanging event
            ''' before the value is stored and ColumnChanged after it. For a handler on either
            ''' event, e.Column is this same column object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' Between row.BeginEdit and EndEdit a new value is held as the Proposed
                    ' version, and RowChanged waits for EndEdit. CancelEdit drops the proposed
                    ' value, and Current keeps what it held before.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' If the column's AllowDBNull is False, assigning DBNull.Value raises
            ''' NoNullAllowedException. That setting lives on the column object returned here, and
            ''' this getter neither reads nor changes it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' If this column is part of a UniqueConstraint or the PrimaryKey, storing a
                    ' duplicate value raises ConstraintException while the DataSet's
                    ' EnforceConstraints is True. With it False, the check waits until it is set
                    ' back to True, and any violation raises an exception at that point.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' DataRowCollection.Find searches only by the table's PrimaryKey. To search by
                    ' this column alone, use Select with an expression on its ColumnName, or use a
                    ' DataView sorted on it together with FindRows.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' Assigning a value that cannot be converted to the column's DataType makes
                    ' the row indexer raise ArgumentException.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Editing this column turns an Unchanged row into a Modified one. RowState does not
            ''' record which column changed, so to find out, compare row(CostSCColumn,
            ''' DataRowVersion.Original) with the Current version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' CostSC and CostFC are separate columns, and nothing in this table keeps them
                    ' consistent with each other or with ExchgRate. Any code that derives one from
                    ' the other sets both itself.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' An Original version exists only after AcceptChanges has run on the row. For
                    ' a row that is still Added, reading row(CostFCColumn,
                    ' DataRowVersion.Original) raises VersionNotFoundException, so check
                    ' row.HasVersion first.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' Holding this column object is steadier than holding its Ordinal, because the
                    ' Ordinal shifts when columns are removed from Columns or moved with
                    ' SetOrdinal.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' For string values, Select and RowFilter follow the table's CaseSensitive
                    ' setting, which is False unless changed. In that case a filter on this column
                    ' also matches values that differ only in letter case.
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' DataTable.Compute with an aggregate such as Sum over this column's
                    ' ColumnName returns Object. It is DBNull.Value when no row matches the
                    ' filter, so check for that before converting.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' A DataView sorted on this column re-sorts as values change. Editing rows
                    ' while walking that view by index can move a row to a different position
                    ' during the loop.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml leaves out the element for a column whose value is DBNull, so a reader of
            ''' that XML finds the column missing, not empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' MarketValueSC and MarketValueFC are stored independently, like the cost
                    ' pair. Updating one leaves the other, and RefMarketValueFC, unchanged.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    ' DataTable.ImportRow copies values into the target table by matching
                    ' ColumnName, not by this column object. A target with no column of that name
                    ' ends up with none of this value.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    ' If the returned column's ReadOnly is True, assigning a value through a row
                    ' raises ReadOnlyException. This getter neither checks nor sets that flag.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    ' HasChanges and GetChanges work per row. An edit to this column alone is
                    ' enough to put the whole row, with every column, into the changed set.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' An edit to any one column, this one included, is undone by RejectChanges only
            ''' together with every other pending edit on that row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' ExchgRate is only a stored value. Nothing in this class applies it to the SC
                    ' and FC amounts when either is edited.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' RejectChanges on the row restores the Original value of all columns at once.
                    ' To undo only this column, assign row(UnrealisedGainsStockColumn,
                    ' DataRowVersion.Original) back to the Current value.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' A ColumnChanged handler can tell which column was written by testing e.Column Is
            ''' DRGainsStockColumn, which avoids comparing ColumnName strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    ' The DR and CR columns are plain, separate columns beside
                    ' UnrealisedGainsStock. Writing one does not adjust its partner or the base
                    ' column.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    ' Is compares object identity. It matches only this table's column, and not
                    ' the same-named column in a table produced by DataTable.Copy or Clone,
                    ' because those tables get new DataColumn objects.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' Rows created by NewRow start with the column's DefaultValue. Unless a
                    ' default has been set, that is DBNull.Value, and it stays DBNull.Value until
                    ' code assigns something.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    ' DRGainsExchg and CRGainsExchg are independent of UnrealisedGainsExchg in the
                    ' same way, so callers keep all three in step.
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    ' The getter returns the live column, not a copy. Setting Caption, ReadOnly or
                    ' DefaultValue on it changes the table for every caller.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    ' If the Expression property were set on the returned column, it would become
                    ' a calculated column, and its values could no longer be assigned through a
                    ' row.
                    Return Me.columnTIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    ' When many rows are written in a loop, BeginLoadData suspends notifications,
                    ' index upkeep and constraint checks. EndLoadData turns them back on and
                    ' checks constraints across the table.
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    ' ColumnChanged fires only after the new value has passed the DataType check
                    ' and any constraint check, so a handler on it sees only values that were
                    ' accepted.
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    ' The T-prefixed gain columns are stored next to the untotalled ones, and this
                    ' table computes none of them from the others.
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' A DataView RowFilter on this column is re-evaluated when a row changes, so a
                    ' row can drop out of a filtered view right after it is edited.
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' DataTable.Select returns a new array that is a snapshot. Rows edited later
                    ' stay in that array even when they no longer match the expression.
                    Return Me.columnValGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    ' Worked example of row versions: after AcceptChanges a row holding 5 here has
                    ' 5 in both Original and Current. Assigning 7 gives Current 7 and Original 5,
                    ' and RejectChanges brings Current back to 5.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' DBNull and a stored zero are different values, and Compute aggregates such
                    ' as Avg skip DBNull. For example, values 4, DBNull and 2 average 3, while 4,
                    ' 0 and 2 average 2.
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    ' In a filter string, a text value goes in single quotes, and a quote inside
                    ' it is doubled, as in [name] = 'AB''C'.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' The row indexer returns Object. Under Option Strict Off, assigning that
                    ' value to a typed variable converts it at run time, so a value that does not
                    ' fit fails there and not at compile time.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    ' A Sort string names columns by ColumnName, each followed by ASC or DESC and
                    ' separated by commas. Build it from the ColumnName of these column objects.
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    ' When a value of another type is assigned, the column tries to convert it to
                    ' its DataType. Only a value it cannot convert makes the assignment fail with
                    ' ArgumentException.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    ' DRAccruedInt and CRAccruedInt sit beside AccruedInterest with no link
                    ' between them in this table.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    ' Worked example of Compute: over three rows holding 10, 20 and DBNull in this
                    ' column, Compute("Sum(name)", "") returns 30. With a filter that matches no
                    ' row, it returns DBNull.Value.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' The returned DataColumn carries the schema. Read its DataType, AllowDBNull,
                    ' MaxLength and DefaultValue at run time rather than assuming them in calling
                    ' code.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' DRAmortAccre and CRAmortAccre pair with AmortAccreation only by name.
                    ' Nothing here ties their values together.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    ' row(column, DataRowVersion.Proposed) exists only between BeginEdit and
                    ' EndEdit. Outside an edit, HasVersion(DataRowVersion.Proposed) is False and
                    ' that read raises VersionNotFoundException.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' Columns.Contains checks only by name. To see whether this column object
                    ' still belongs to a given table, compare its Table property with that table.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    ' DRDiminution and CRDiminution likewise do not follow Diminution
                    ' automatically.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    ' For a string column, a MaxLength of -1 means no limit. A positive MaxLength
                    ' makes a longer assigned string raise ArgumentException.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' In a ColumnChanging handler, e.ProposedValue holds the value about to be
                    ' stored for e.Column, and the handler can replace it. If the handler throws,
                    ' the assignment stops and the old value stays.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    ' Writing through a DataRowView taken from a DataView changes the same
                    ' underlying row, so it is the same change as writing row(qIntSectorColumn).
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' Worked example: rows holding 3, DBNull and 1 here come out as DBNull, 1, 3
                    ' from a DataView sorted ascending on this column, and as 3, 1, DBNull when it
                    ' is sorted DESC.
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' Select takes a sort argument as its second parameter, as in Select("", name
                    ' & " DESC"), and returns the rows in that order without a DataView.
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' GetChanges(DataRowState.Modified) returns a copy of the changed rows.
                    ' Writing this column on that copy does not touch the row in this table.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' AcceptChanges copies the Current value of this column into Original for each
                    ' row. After that, the edit no longer counts as a change for HasChanges or
                    ' GetChanges.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    ' DataRow.SetNull is protected. From outside the row, clear this column by
                    ' assigning DBNull.Value through the indexer, and use row.IsNull to check it.
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    ' A ColumnName made of letters, digits and underscores can stand bare in a
                    ' filter expression. A name with spaces or other symbols must be wrapped in
                    ' square brackets there.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    ' LoadDataRow(values, True) calls AcceptChanges on the row, so a value loaded
                    ' into this column becomes both its Current and Original version.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    ' LoadDataRow(values, False) leaves the row Added or Modified instead, so a
                    ' later GetChanges includes it.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    ' ExPreAcqSC, ExPreAcq and PreAcqSC are separate columns, and this class keeps
                    ' none of them in step with the others.
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    ' DataView.FindRows on a view sorted by this column returns a DataRowView for
                    ' each row with the given value. When no row matches it returns an empty
                    ' array, not Nothing.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' Worked example: in a view sorted on this column whose rows hold 7, 2 and 7,
                    ' FindRows(7) returns two rows and FindRows(5) returns none.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' Rows.Find works only when the table has a PrimaryKey. Without one, it raises
                    ' MissingPrimaryKeyException whatever column the caller has in mind.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' Changing this value on a row that a DataView filters or sorts on raises that
                    ' view's ListChanged event, which controls bound to the view rely on to
                    ' refresh.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' Under Option Strict Off, CDbl(row(fPriceMultipleColumn)) turns a stored 2
                    ' into 2.0, but on DBNull.Value it raises InvalidCastException, because CDbl
                    ' does not turn DBNull into zero.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    ' A read with a fallback can test row.IsNull(fRefPriceColumn) first and only
                    ' then read row(fRefPriceColumn). IsNull also accepts the column's name or
                    ' ordinal.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    ' A DataColumn Expression can refer to other columns by name. A calculated
                    ' column whose expression names this one is recomputed when this value
                    ' changes.
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate and KeyInBy are ordinary columns. Nothing in this class fills them
                    ' when a row is added or changed, so the code that writes a row sets them.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' When two code paths write this column on the same row, the last assignment
                    ' wins. The row keeps only Original and Current versions, with no earlier
                    ' history.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIndexBenchmarkColumn() As DataColumn
                Get
                    ' If the column were removed from Columns while columnqIndexBenchmark still
                    ' referred to it, its Table would be Nothing, and indexing a row with it would
                    ' raise ArgumentException.
                    Return Me.columnqIndexBenchmark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' Caption defaults to ColumnName, and it is what bound grids show as the
                    ' header. Setting Caption changes only the display, not the name used in
                    ' expressions.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' A DataView whose RowStateFilter is ModifiedOriginal shows the values this
                    ' column held before the pending edits.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As DataColumn
                Get
                    ' Worked example: if rows hold A, B and A here, DataView.ToTable(True, name)
                    ' returns a new table with one row per distinct value, two rows here, and
                    ' leaves this table unchanged.
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) only keeps Count out of property grids and designer binding lists.
            ''' Code can still read it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still counts rows marked Deleted until AcceptChanges or
                    ' RejectChanges runs, so this can be higher than the number of live rows. Rows
                    ' that were created but never added to Rows are not counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Because this is the Default property, table(i) reads a row by its position in Rows.
            ''' That position is not a key: it shifts once deleted rows are removed by
            ''' AcceptChanges, and a Sort or RowFilter on a DataView does not change it. DataTable
            ''' is safe for concurrent reads only, so do not index here while another thread adds or
            ''' removes rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                Get
                    ' An index below zero or at or above Count raises IndexOutOfRangeException. A
                    ' row marked Deleted is still returned here, and reading its current values
                    ' raises DeletedRowInaccessibleException, so check RowState first when deletes
                    ' may be pending. The cast assumes every row in Rows is a
                    ' pLorvoVexPositionMstHstSelectPerfAttrDataRow.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectPerfAttrDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All three events share one delegate type, so one handler method can serve all of
            ''' them. Keep each handler tied to the event it was attached to. A handler on the
            ''' Changing or Deleting event runs before the row is updated or removed, so it must not
            ''' depend on the final row state.
            ''' </summary>
            ''' <summary>
            ''' This event comes after the change has been applied, so a handler that writes back to
            ''' the same row starts another change on that row and can recurse.
            ''' </summary>
            ''' <summary>
            ''' At this point the row is still readable. Once the delete completes its current
            ''' values can no longer be read, so a handler that needs them must copy them here.
            ''' </summary>
        End Class
        
    End Class
    
End Namespace
