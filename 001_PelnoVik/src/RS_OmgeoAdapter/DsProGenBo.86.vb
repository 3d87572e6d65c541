Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' Returns the column object itself, not a value, so it can index into a row or go into
            ''' an expression. With Just My Code on, the debugger attribute makes stepping pass over
            ''' these accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' The getter returns the stored field with no check, so every call yields the
                    ' same DataColumn instance. Callers can therefore compare columns by
                    ' reference, for example against e.Column in a ColumnChanging handler. If the
                    ' field holds Nothing, indexing a row with the result throws
                    ' ArgumentNullException.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with the column object, as in row(BookValueColumn), skips the name
            ''' lookup that indexing with a string performs. It also keeps working if the column's
            ''' ColumnName is later changed, because the object reference stays the same.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn taken from a different DataTable instance, even one of this same typed
            ''' class, cannot index this table's rows. DataRow throws ArgumentException when the
            ''' column's Table is not the row's table, so take the column from the table that owns
            ''' the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' Select, DataView.RowFilter and DataView.Sort take column names as text, not column
            ''' objects. Building those strings from MarketValueSCColumn.ColumnName keeps them in
            ''' step with the schema. Wrap the name in square brackets when it holds spaces or other
            ''' special characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Whole-table aggregates go through Compute, for example Compute("Sum([" &amp;
            ''' col.ColumnName &amp; "])", String.Empty). Sum skips DBNull cells. On a table with no
            ''' rows the call returns DBNull.Value rather than zero, so convert the result with
            ''' care.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' row.IsNull(RefMarketValueFCColumn) tests one cell for DBNull without converting it.
            ''' Reading a null cell through the row indexer returns DBNull.Value, and a direct cast
            ''' of that to a number fails with InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' row(LastMarketValueColumn, DataRowVersion.Original) reads the value as it stood at
            ''' the last AcceptChanges. A row in the Added state has no Original version, so that
            ''' call throws VersionNotFoundException. Check row.HasVersion first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(ExchgRateColumn, text) attaches a message to one cell.
            ''' row.GetColumnsInError then includes this same object, and HasErrors on the row and
            ''' on the table stays True until ClearErrors is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' The DataType of a DataColumn cannot be changed once the table holds rows; the setter
            ''' throws ArgumentException. Any type change for this column has to be made while the
            ''' table is empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False on this column while any row holds DBNull in it throws
            ''' DataException. After that, storing DBNull in this cell fails with
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal is the column's position in the Columns collection, so
            ''' row(CRGainsStockColumn.Ordinal) reads the same cell as row(CRGainsStockColumn). The
            ''' ordinal shifts by one if an earlier column is removed, while the object reference
            ''' does not change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' DataSet.Merge and DataTable.Merge match columns by ColumnName, not by object
            ''' identity. Renaming this column changes which incoming column feeds it during a
            ''' merge.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' In a DataView sorted ascending on this column, cells holding DBNull come before
            ''' every non-null value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' The getter does not check membership. If this column is removed from Columns, the
            ''' property still returns the removed object, whose Table is then Nothing, and indexing
            ''' a row with it throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' With ReadOnly set to True on this column, assigning to the cell on a row already in
            ''' the table throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' If Expression is set on this column, the cell is computed from other columns of the
            ''' same row. Such a column is read-only, so assigning to it through a row throws
            ''' ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on the column fills this cell when NewRow creates a row. With no
            ''' default and AutoIncrement off, the cell starts as DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' For a string column, a MaxLength of -1 means no limit. A positive MaxLength makes
            ''' any assignment of longer text to this cell fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Bound grids show Caption, not ColumnName, as the header. Changing Caption therefore
            ''' leaves filter and sort strings built from ColumnName unaffected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on this column adds a UniqueConstraint to the table's
            ''' Constraints. From then on, two rows with the same value here throw
            ''' ConstraintException while EnforceConstraints is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging handler, DataColumnChangeEventArgs carries ProposedValue. A
            ''' handler can replace that value before it is stored, after matching e.Column against
            ''' this object by reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml writes this column according to its ColumnMapping: Element, Attribute,
            ''' SimpleContent or Hidden. Hidden leaves the column out of the XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges returns a new table that holds only the Added, Modified and Deleted rows.
            ''' Its column objects are new instances, so they must not be used to index rows of the
            ''' original table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, writes to this and other cells are held as a proposed
            ''' version. EndEdit commits them, and CancelEdit discards them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges on a Modified row restores this cell from its Original version. For a
            ''' row in the Added state, it removes the row from the table instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Cells come back typed as Object, and Convert.ToDecimal(DBNull.Value) throws
            ''' InvalidCastException. Test IsNull before converting a value from this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView whose Sort names this column supports Find and FindRows by value. Find
            ''' returns -1 when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow takes an object array and fills columns by ordinal. The value for this
            ''' column therefore goes at index DRDiminutionColumn.Ordinal in that array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation that uses this column needs parent and child columns of matching
            ''' DataType. Otherwise the relation's constructor throws InvalidConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' String comparisons in Select filters on this column are case-sensitive only when the
            ''' table's CaseSensitive property is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' Select with a sort string returns the matching rows in that order as an array. Rows
            ''' later added to or removed from the table do not change that array's length.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' BeginLoadData suspends index upkeep and constraint checks, which helps when writing
            ''' this column across many rows. EndLoadData restores them and throws
            ''' ConstraintException if the loaded data breaks a constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' ExtendedProperties on the column hold arbitrary key and value pairs.
                    ' WriteXmlSchema writes them out with the schema.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' Clone copies the table's schema, including this column's settings, but no
                    ' rows. Copy copies both schema and rows. Each produces new DataColumn
                    ' objects, distinct from the one returned here.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    ' With AutoIncrement on, AutoIncrementSeed and AutoIncrementStep fill this
                    ' cell on NewRow. For example, seed 1 and step 1 give 1, 2 and 3 for three new
                    ' rows.
                    Return Me.columnValFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixingPriceColumn() As DataColumn
                Get
                    Return Me.columnFixingPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    ' Select with a filter such as "[" & col.ColumnName & "] = 'X'" returns an
                    ' empty array, not Nothing, when no row matches.
                    Return Me.columnValCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As DataColumn
                Get
                    Return Me.columnReferenceNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As DataColumn
                Get
                    ' Columns(name) looks a column up by name and returns Nothing for an unknown
                    ' name. This property does no lookup and returns the stored field directly.
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from design-time property browsing. The count equals Rows.Count, so it
            ''' includes rows marked Deleted until AcceptChanges removes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Example: a table with three rows, one of them deleted with Delete, still
                    ' reports Count 3, and after AcceptChanges it reports 2. A row deleted while
                    ' still in the Added state is detached at once, so Count drops immediately.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based over Rows. An index outside 0 to Count - 1 throws
            ''' IndexOutOfRangeException. A row that is not of the typed row class fails the cast
            ''' with InvalidCastException. Deleted rows are still returned, and reading their
            ''' current values throws DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                Get
                    ' Example: with Count 3, Item(2) returns the last row and Item(3) throws.
                    ' Indexes follow the current order of Rows, so removing a row with Rows.Remove
                    ' shifts every later index down by one.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These follow the DataTable RowChanging, RowChanged, RowDeleting and RowDeleted
            ''' events. All four use the same handler type, so one handler method can serve any of
            ''' them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' The row already holds the new values when this fires, so a handler reads the updated
            ''' cells.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' This fires before the row's state becomes Deleted, so a handler can still read the
            ''' row's current values here.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' When this fires, the deletion has already happened. For a row that existed before,
            ''' old cell values stay readable only through DataRowVersion.Original.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table and be detached. DataRowCollection.Add throws
            ''' ArgumentNullException for Nothing. It throws ArgumentException if the row already
            ''' belongs to this or another table, and ConstraintException if the row breaks a unique
            ''' or foreign-key constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' Adding sets the row state to Added, so the row appears in GetChanges until
                ' AcceptChanges or RejectChanges is called.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
