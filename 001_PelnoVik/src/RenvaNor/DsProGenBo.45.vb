Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
        Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
        
        ''' <summary>
        ''' Each column property returns the very DataColumn object its field holds, not a copy.
        ''' ReadOnly stops callers from swapping in another column. Changes made to the returned
        ''' column's settings, such as its caption, default value or null rule, apply to this table
        ''' itself and to every caller that holds the same column. The property returns Nothing
        ''' while its field is unassigned, because an unset reference field defaults to Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
            Get
                ' Because the getter reads the field directly, it does no search. A by-name lookup
                ' in Columns matches on ColumnName and yields Nothing when no column matches. This
                ' getter keeps returning the same object even after the column's ColumnName is
                ' changed.
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCode makes a debugger running with Just My Code step over this getter and
        ''' not stop at breakpoints inside it, so stepping into a column access lands back in the
        ''' caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
            Get
                ' Passing the returned column to a row's indexer, as row(column), reads or writes
                ' that row's value without a name lookup. The column must belong to the row's
                ' table, or the indexer throws ArgumentException.
                Return Me.columnCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute carries a tool name and a version string only as metadata and
        ''' does not change behavior. Code analysis rules commonly skip members marked with it, so
        ''' their warnings may not show here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As System.Data.DataColumn
            Get
                ' Setting ColumnName on the returned object renames the column for every lookup
                ' done by string, such as Columns(name), Select filters and DataView sorts. This
                ' property and row(column) calls keep working.
                Return Me.columnDevCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As System.Data.DataColumn
            Get
                ' Changing DataType on the returned column throws once the column holds data, so a
                ' type change can succeed only while the table has no rows for it.
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As System.Data.DataColumn
            Get
                ' Setting Unique to True on this column adds a UniqueConstraint to the table, and
                ' the setter throws when rows already hold duplicate values in it.
                Return Me.columnBookValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As System.Data.DataColumn
            Get
                ' Setting AllowDBNull to False on the returned column fails when any existing row
                ' already holds DBNull in it. After the change, adding or editing a row that
                ' leaves the column empty throws NoNullAllowedException.
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As System.Data.DataColumn
            Get
                ' The column's own ReadOnly flag differs from this property's ReadOnly keyword.
                ' Setting the flag to True makes later edits through row(column) on rows already
                ' in the table throw ReadOnlyException, while new rows can still be filled before
                ' they are added.
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As System.Data.DataColumn
            Get
                ' Assigning an Expression turns the column into a computed one whose value is
                ' derived from other columns, and direct assignment to it through a row is then
                ' rejected. An expression naming a column that does not exist throws when it is
                ' set.
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As System.Data.DataColumn
            Get
                ' Ordinal on the returned column is its current position in Columns, so row(index)
                ' with that number addresses it. The number shifts when an earlier column is
                ' removed or SetOrdinal reorders columns, which makes holding the object steadier
                ' than holding the number.
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As System.Data.DataColumn
            Get
                ' DefaultValue set on this column applies only to rows created by NewRow after the
                ' change. Rows already in the table keep the values they had.
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As System.Data.DataColumn
            Get
                ' MaxLength on the returned column constrains only string data, and the default of
                ' -1 means no limit. With a limit set, storing a longer string is rejected with an
                ' exception.
                Return Me.columnExchgRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As System.Data.DataColumn
            Get
                ' The returned column's Table property points back to this table. A column can
                ' belong to only one table at a time, so adding this object to another table's
                ' Columns throws ArgumentException.
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As System.Data.DataColumn
            Get
                ' If this column is removed from Columns, the field keeps the detached object,
                ' whose Table is then Nothing. Using that object in row(column) afterwards throws
                ' ArgumentException, because the column no longer belongs to the table.
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As System.Data.DataColumn
            Get
                ' ColumnMapping on the returned column decides how WriteXml writes its values: as
                ' an element, as an attribute, as simple content, or not at all when set to
                ' Hidden.
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As System.Data.DataColumn
            Get
                ' For a row whose value here is null, row(column) returns DBNull.Value, not
                ' Nothing. Test with row.IsNull(column) before casting the value to a numeric or
                ' string type.
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As System.Data.DataColumn
            Get
                ' row(column, DataRowVersion.Original) reads the value as it stood before the
                ' pending edits. A row in the Added state has no original version, so that read
                ' throws VersionNotFoundException.
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As System.Data.DataColumn
            Get
                ' Caption on this column is what data-bound grids commonly show as the header.
                ' While Caption has never been set it returns ColumnName, so renaming the column
                ' also changes that caption.
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIncomeColumn() As System.Data.DataColumn
            Get
                ' Table.Compute, Select and DataView filters refer to this column by its
                ' ColumnName inside an expression string, so they need the name, not this object.
                ' A misspelled name is caught only when the string is parsed at run time.
                Return Me.columnTIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainColumn() As System.Data.DataColumn
            Get
                ' A column that takes part in a constraint or a relation cannot be removed.
                ' Columns.CanRemove returns False for it, and Columns.Remove throws
                ' ArgumentException.
                Return Me.columnTRealisedGain
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRealisedGainFXColumn() As System.Data.DataColumn
            Get
                ' With AutoIncrement set on this column, the first new row gets AutoIncrementSeed
                ' and each later row adds AutoIncrementStep. For example, seed 1 and step 1 give
                ' 1, 2, 3.
                Return Me.columnTRealisedGainFX
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsStockColumn() As System.Data.DataColumn
            Get
                ' ExtendedProperties on the returned column is a per-column table of custom key
                ' and value pairs. It travels with the column object, so anything stored there is
                ' seen by every holder of the same column.
                Return Me.columnTUnrealisedGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUnrealisedGainsExchgColumn() As System.Data.DataColumn
            Get
                ' Comparing two DataColumn values with Is tests identity, so only the object
                ' returned here matches this column. A column with the same name taken from
                ' another table or a copied DataSet does not match.
                Return Me.columnTUnrealisedGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As System.Data.DataColumn
            Get
                ' A DataTable supports concurrent reads. Writes to rows or to the returned
                ' column's settings need outside synchronization when other threads use the table
                ' at the same time.
                Return Me.columnValGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As System.Data.DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As System.Data.DataColumn
            Get
                ' Using this column in a DataRelation, as parent or child, requires the matching
                ' column on the other side to have the same DataType, otherwise creating the
                ' relation throws.
                Return Me.columnRatio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As System.Data.DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As System.Data.DataColumn
            Get
                ' Namespace and Prefix on the returned column set the XML namespace that WriteXml
                ' uses when it writes the column's values. When unset, the column takes the
                ' table's namespace.
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As System.Data.DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As System.Data.DataColumn
            Get
                ' row.IsNull(column) accepts this object and reports whether the row's current
                ' value is DBNull, with no name lookup, just like the indexer.
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As System.Data.DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As System.Data.DataColumn
            Get
                ' SetOrdinal called on the returned column moves it within Columns and renumbers
                ' the ordinals of the columns it passes. The objects returned by the other column
                ' properties stay valid.
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As System.Data.DataColumn
            Get
                ' row.SetColumnError(column, text) attaches an error message to this column on one
                ' row, and GetColumnError(column) reads it back. HasErrors on the row and the
                ' table then report True until the error is cleared.
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As System.Data.DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As System.Data.DataColumn
            Get
                ' Holding the column lets a loop such as For Each r In table.Rows read r(column)
                ' for every row with one lookup-free access per row.
                Return Me.columnDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As System.Data.DataColumn
            Get
                ' Column settings and row values are kept separately. Changing a setting on the
                ' returned object marks no row as modified, so RowState and GetChanges are
                ' unaffected.
                Return Me.columnCRDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As System.Data.DataColumn
            Get
                ' DataTable.Clone copies the schema into new DataColumn objects, so a clone's
                ' columns are different instances. This property on the original table never
                ' returns a column of the clone.
                Return Me.columnqIntSector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As System.Data.DataColumn
            Get
                Return Me.columnqRank
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As System.Data.DataColumn
            Get
                ' Columns.Contains checks by name. A caller that holds this object can use
                ' Columns.IndexOf(column) instead, which returns -1 once the column has been
                ' removed.
                Return Me.columnBoard
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As System.Data.DataColumn
            Get
                ' Rows.Find needs a PrimaryKey on the table. Making this column part of PrimaryKey
                ' also makes it unique and disallows nulls, so a duplicate or null value then
                ' throws on add.
                Return Me.columnLCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As System.Data.DataColumn
            Get
                ' Name lookups in Columns try an exact match first and then a case-insensitive
                ' one, so names that differ only in case can make a string lookup ambiguous. The
                ' object returned here avoids that.
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As System.Data.DataColumn
            Get
                ' Merge matches columns by ColumnName, not by object, so incoming values land in
                ' this column only when the source column's name equals its ColumnName.
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As System.Data.DataColumn
            Get
                ' LoadDataRow and ItemArray fill columns by position, so this column takes the
                ' array element at its Ordinal. Reordering columns shifts which element that is.
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As System.Data.DataColumn
            Get
                ' DataTable.Load maps reader fields to columns by name, so loaded data reaches
                ' this column only when a source field carries the same name as its ColumnName.
                Return Me.columnTestValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As System.Data.DataColumn
            Get
                ' Column properties are named after their fields, including the lowercase
                ' prefixes. Renaming one changes the public member name that callers bind to, so
                ' it must be renamed together with its field and every caller.
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As System.Data.DataColumn
            Get
                ' AcceptChanges and RejectChanges act on row values, not on columns. They leave
                ' the returned object and its settings as they are.
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As System.Data.DataColumn
            Get
                ' When the field holds Nothing, passing the result to row(column) throws
                ' ArgumentNullException, so the failure shows up at the row access rather than
                ' here.
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As System.Data.DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValFlagColumn() As System.Data.DataColumn
            Get
                ' Assignments through this column are checked only against DataType conversion,
                ' MaxLength, AllowDBNull, ReadOnly, Unique and table constraints. A value that
                ' cannot be converted to DataType throws ArgumentException when assigned.
                Return Me.columnValFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As System.Data.DataColumn
            Get
                ' Columns.Add appends new columns at the end, so adding one does not change this
                ' column's Ordinal.
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FoFVColumn() As System.Data.DataColumn
            Get
                ' Count below reads Rows, not Columns, so it reports rows no matter how many
                ' column properties the table exposes.
                Return Me.columnFoFV
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this property out of designer property grids. It stays fully
        ''' usable from code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose deletion has not
                ' been accepted. It can therefore exceed the number of rows a caller would treat
                ' as live. For example, with 10 rows of which 2 are deleted and changes not yet
                ' accepted, Count is 10, not 8.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes table(i) shorthand for table.Item(i). Rows are returned in every state,
        ''' including rows marked Deleted whose deletion has not been accepted. Reading a column of
        ''' such a row throws DeletedRowInaccessibleException, so check RowState first when
        ''' deletions may be pending.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            Get
                ' The index is a position in Rows, not a key. Valid values run from 0 to Count -
                ' 1, and anything outside that range makes the Rows indexer throw
                ' IndexOutOfRangeException. Positions shift when rows are removed from the
                ' collection, so an index kept across such a change can point at a different row.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four row events share one handler type, so the same method can be attached to any of
        ''' them. Declaring an event does not raise it. Handlers run only when a RaiseEvent for that
        ''' event executes.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanging As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Handlers attached with AddHandler run in the order they were attached each time the
        ''' event is raised. If one throws, the exception reaches the code that raised the event and
        ''' the handlers after it do not run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChanged As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' A handler added to any of these events holds a reference to its target, so the
        ''' subscriber stays reachable for as long as this table is, until RemoveHandler detaches
        ''' it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleting As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' RaiseEvent on an event with no handlers attached does nothing, so raising any of these
        ''' events is harmless when nobody subscribes.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowDeleted As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Adding a row raises the DataTable RowChanging and RowChanged events for it with the Add
        ''' action. A handler that throws during RowChanging stops the row from joining Rows. Once
        ''' the call returns, the row's state is Added until changes are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            ' The row must be detached and must have been created from this table.
            ' DataRowCollection.Add throws ArgumentNullException for Nothing and ArgumentException
            ' when the row already belongs to this table or to another one. It throws
            ' ConstraintException when the new values break a unique or key constraint, and
            ' NoNullAllowedException when a column that disallows nulls is left empty.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
