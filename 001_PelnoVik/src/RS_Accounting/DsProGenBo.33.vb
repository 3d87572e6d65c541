Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this getter and the others marked
            ''' the same way while Just My Code is on. Breakpoints inside them are skipped unless
            ''' that setting is turned off. GeneratedCode names the typed data set generator, which
            ''' rebuilds this class when the service reference is updated, so edits typed here do
            ''' not survive regeneration.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    ' This returns the stored reference with no lookup by name. Until the field is
                    ' assigned it is Nothing, and indexing a row with a Nothing column throws.
                    ' Passing this DataColumn to a row indexer is faster than passing a column
                    ' name string, which is resolved on each call.
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' CostFCColumn reads its field the same way CostSCColumn does, so two calls give the
            ''' same DataColumn object unless the field is reassigned between them. A caller looping
            ''' over many rows can read the property once into a local and reuse that local for each
            ''' row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' Because the reference is stable, a ColumnChanging or ColumnChanged handler
                    ' on this table can test e.Column Is CostFCColumn to act only on edits to this
                    ' cell. Comparing objects this way does not depend on the ColumnName text or
                    ' its letter case.
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' The property has no setter, so callers cannot swap the column. The DataColumn it
            ''' returns can still be changed, though. Setting AllowDBNull, DefaultValue, MaxLength
            ''' or ReadOnly through DevCostFCColumn changes the schema of the whole table rather
            ''' than one row, and affects each later read and write.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' An empty cell reads back through row(DevCostFCColumn) as DBNull.Value, not
                    ' as Nothing and not as zero. Converting that with CDec or CDbl throws
                    ' InvalidCastException, so test row.IsNull(DevCostFCColumn) first when the
                    ' column allows nulls.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' row(StatusColumn, DataRowVersion.Original) gives the value as of the last
                    ' AcceptChanges. A row in state Added has no Original version yet, so that
                    ' read throws VersionNotFoundException. Check
                    ' row.HasVersion(DataRowVersion.Original) before reading it.
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' Aggregates over the table take a column name string rather than this object,
                    ' so build them from the column: Compute("Sum(" & BookValueColumn.ColumnName &
                    ' ")", "") adds up the non-null cells. With no rows the result is DBNull.Value
                    ' rather than 0, so test for that before converting.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' Ordinal is the column's zero-based position in the table's Columns
                    ' collection. If MarketValueSCColumn.Ordinal is 6, then row(6) and
                    ' row(MarketValueSCColumn) read the same cell. The numeric form points at a
                    ' different cell once columns are inserted or reordered; the object form does
                    ' not.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    ' This DataColumn belongs to this table only. Passing RefMarketValueFCColumn
                    ' to the indexer of a row from another DataTable throws ArgumentException,
                    ' even when that table has a column with the same name.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Writing row(ExchgRateColumn) = value converts the value to the column's
                    ' DataType. A value that cannot be converted, such as non-numeric text for a
                    ' numeric column, throws ArgumentException, and the cell keeps its earlier
                    ' value.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' row.SetColumnError(UnrealisedGainsStockColumn, message) attaches a message
                    ' to this one cell. The row's HasErrors then becomes True, and the table's
                    ' GetErrors returns that row. The mark stays until ClearErrors runs or an
                    ' empty message is set for the same column.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    ' table.GetChanges(DataRowState.Modified) returns a separate copy holding only
                    ' the edited rows, or Nothing when there are none. CRGainsStockColumn belongs
                    ' to this table and not to that copy, so index the copy's rows by ColumnName
                    ' or by the copy's own column objects.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' row.GetColumnError(UnrealisedGainsExchgColumn) returns an empty string, not
                    ' Nothing, when no error is set on this cell. Callers can therefore test its
                    ' length without a null check.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    ' If a caller gives TIncomeColumn an Expression, the column is computed from
                    ' other columns of the same row and becomes read-only. A later write through
                    ' row(TIncomeColumn) then throws ReadOnlyException.
                    Return Me.columnTIncome
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    ' Between row.BeginEdit and row.EndEdit, row(TRealisedGainFXColumn,
                    ' DataRowVersion.Proposed) holds the pending value, while
                    ' DataRowVersion.Current still shows the old one. CancelEdit drops the
                    ' proposed value, and EndEdit makes it current.
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    ' table.ImportRow(row) copies a row from another table by matching column
                    ' names, and keeps its values and RowState. A value lands in
                    ' TUnrealisedGainsStockColumn only when the source row's table has a column
                    ' with that same name.
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    ' row.RejectChanges puts CheckValReturnColumn and the other cells back to
                    ' their Original values. On a row in state Added it removes the row from the
                    ' table instead, so a reference kept to that row then points at a detached
                    ' row.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' A DataView sorts by this column through its name. New DataView(table, "",
                    ' RatioColumn.ColumnName & " DESC", DataViewRowState.CurrentRows) lists rows
                    ' from the largest Ratio down. In an ascending sort, DBNull cells come before
                    ' the non-null values.
                    Return Me.columnRatio
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    ' table.Select(AccruedInterestColumn.ColumnName & " > 0") returns a DataRow
                    ' array whose elements are the typed rows and need CType to reach typed
                    ' members. Rows holding DBNull in this cell are left out, because a comparison
                    ' against null is not true.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' DRAmortAccreColumn.Caption equals ColumnName until someone sets it. Changing
                    ' Caption alters only the header text that bound grids may show; filters,
                    ' sorts and Compute still use ColumnName.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' After AcceptChanges, the Original and Current versions of DiminutionColumn
                    ' hold the same value. Comparing row(DiminutionColumn,
                    ' DataRowVersion.Original) with row(DiminutionColumn) therefore shows only
                    ' edits made since that call.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Columns("qbankaccno") finds this same column, because name lookup in the
                    ' Columns collection ignores case unless two columns differ only in case.
                    ' Holding the object reference avoids depending on that lookup.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' A ColumnChanging handler can replace e.ProposedValue before it is stored.
                    ' Testing e.Column Is TestValueColumn and setting e.ProposedValue =
                    ' Math.Round(CDec(e.ProposedValue), 2) stores 1.005 as 1.00, since Math.Round
                    ' rounds a midpoint to the even digit.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' A row made by the table's NewRow takes iMultiEvtFlagColumn.DefaultValue for
                    ' this cell. When no default has been set, that value is DBNull.Value.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    ' table.Columns.IndexOf(iDeltaColumn) gives the same number as its Ordinal
                    ' while the column is in this table, and -1 once it is no longer part of the
                    ' Columns collection.
                    Return Me.columniDelta
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    ' If DurationColumn.AllowDBNull is False, storing DBNull.Value in this cell
                    ' throws NoNullAllowedException. So does adding a row that leaves the cell
                    ' empty while the column has no DefaultValue.
                    Return Me.columnDuration
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FoFVColumn() As DataColumn
                Get
                    ' Setting FoFVColumn.Unique = True adds a unique constraint to the table. The
                    ' assignment throws if existing rows already repeat a value, and each later
                    ' write that would duplicate a value throws ConstraintException.
                    Return Me.columnFoFV
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designers and property grids. Callers still read
            ''' it normally in code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in the collection, including rows marked Deleted,
                    ' until AcceptChanges removes them. For example, three loaded rows with one
                    ' deleted still give Count = 3, and one of indexes 0 to 2 returns the deleted
                    ' row. After AcceptChanges, Count is 2. An empty table gives 0, so a loop from
                    ' 0 to Count - 1 then runs no times.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes this the indexer, so table(i) and table.Item(i) are the same call. It
            ''' returns the typed row, so callers can skip casting from DataRow themselves.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
                Get
                    ' The index is zero-based and must lie in 0 to Count - 1; anything outside
                    ' throws IndexOutOfRangeException from the row collection. CType is a checked
                    ' conversion: if the row at that index is not a
                    ' pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, it throws
                    ' InvalidCastException rather than returning Nothing. A row marked Deleted is
                    ' still returned here. Reading its current column values throws
                    ' DeletedRowInaccessibleException, so check RowState before reading when rows
                    ' may have been deleted.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events use the same typed handler delegate. Each handler attached with
            ''' AddHandler is held by this table until RemoveHandler, so a table that lives a long
            ''' time also keeps its subscribers alive. Detach handlers from short-lived objects when
            ''' they are done.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers attached to the same event run one after another in the order they were
            ''' attached. If one throws, the handlers after it do not run for that change, and the
            ''' exception travels back to the code that caused the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' While a row's RowState is Deleted, reading its current values throws. row(column,
            ''' DataRowVersion.Original) still returns the values from the last AcceptChanges, so a
            ''' handler that needs the old data should read that version after checking RowState.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' RemoveHandler detaches only a delegate equal to one attached earlier. A lambda
            ''' written out again inside RemoveHandler is a new delegate and detaches nothing, so
            ''' keep the delegate in a variable and pass that same variable to both statements.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleted As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Overloads lets this method share its name with other signatures on the class without
            ''' hiding them. This overload adds an already built row and gives it no values of its
            ''' own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
                ' The row must have been created by this table and not yet added. A row already in
                ' this or another table throws ArgumentException, and Nothing throws
                ' ArgumentNullException. If a constraint on the table is broken, the add throws
                ' and the row is not kept. On success the row state becomes Added and the table
                ' raises its row-changing and row-changed notifications with DataRowAction.Add.
                Me.Rows.Add(row)
            End Sub
        End Class
    End Class
End Namespace
