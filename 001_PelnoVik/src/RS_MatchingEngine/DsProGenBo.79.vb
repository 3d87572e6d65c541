Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on. Stepping into a column property from caller code lands back in the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Every read returns the same DataColumn reference, so a loop over many rows can read
            ''' this property once, keep the object in a local, and index each row with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' If the field behind this accessor was never assigned, the getter returns
                    ' Nothing, and a row cannot be indexed with Nothing.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' The returned column belongs to this table. Indexing a row of a different table with
            ''' it throws ArgumentException, even when that table has a column with the same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' There is no setter, so the column object cannot be replaced through this property.
            ''' DataColumn is a reference type, though, so setting AllowDBNull, DefaultValue or
            ''' ReadOnly on the returned object changes this table's schema for every caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with this object skips the name lookup that a string index needs. It
            ''' also keeps working if the column's ColumnName is later changed, where a string index
            ''' would fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select, Compute, DataView.Sort and RowFilter take the column's ColumnName
            ''' inside a string expression, not this object. Build those strings from the returned
            ''' column's ColumnName rather than typing the name by hand.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives the column's position in Columns. Removing an earlier column shifts
            ''' the Ordinal of every later one, so keep this object rather than a stored ordinal
            ''' number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' An empty cell reads back as DBNull.Value, not Nothing. Test with row.IsNull on this
            ''' column before converting the value, or the conversion throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning a value through this column converts it to the column's DataType. A value
            ''' that cannot be converted throws ArgumentException, and the row keeps its old value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Reading through this column with DataRowVersion.Original gives the value as it was
            ''' at the last AcceptChanges. For a row that is still Added there is no Original
            ''' version, so that read throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' If the returned column's ReadOnly flag is set, or it has an Expression, assigning to
            ''' it through a row throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Columns compare by reference, so the Is operator between this result and another
            ''' DataColumn is True only for this exact object. A clone or copy of the table holds
            ''' different column objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is removed from Columns, the field still holds the object, but its
            ''' Table becomes Nothing. Indexing a row with it then throws, so code that removes
            ''' columns must not keep using this accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique on the returned column adds a UniqueConstraint. After that, adding a
            ''' row or setting a value that duplicates another row's value in this column throws
            ''' ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' With AllowDBNull set to False on this column, assigning DBNull.Value through a row
            ''' throws NoNullAllowedException, and so does adding a row that leaves the cell empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' A change to DefaultValue on this column applies only to rows created by NewRow after
            ''' the change. Rows that already exist keep their values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength on this column matters only for string data, and the value -1 means no
            ''' limit. A longer string assigned to a capped column throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' Writing a value through this column moves an Unchanged row to Modified. A later
            ''' RejectChanges puts the Original value back, and AcceptChanges makes the new value
            ''' the Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning through this column raises the table's ColumnChanging and ColumnChanged
            ''' events for this column first. The row-level change events follow, unless the row is
            ''' inside BeginEdit; in that case they wait until EndEdit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' DataSet.Merge and DataTable.Merge match columns by ColumnName. Incoming rows fill
            ''' this column only when the source table has a column of the same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' The getter does no work on rows and allocates nothing, so reading it costs the same
            ''' on an empty table as on a full one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Compute on the table, for example a Sum over this column, needs a numeric DataType.
            ''' A string column makes the aggregate throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' The object can be passed to Columns.Contains by name, or to Columns.IndexOf by
            ''' reference, to check that it still belongs to this table before using it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView over this table sorts or filters on this column only through its name in
            ''' a string, so renaming the column breaks existing Sort and RowFilter strings. Row
            ''' indexers that use this object are not affected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on this column decides how WriteXml writes it: as an element, an
            ''' attribute, simple content, or not at all when it is Hidden.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on the returned column is a per-column Hashtable that goes with
            ''' this object. Values stored there are shared by every caller that reads this
            ''' property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Reading through this column on a row that is Detached, from NewRow but not yet
            ''' added, works for the Proposed version once a value is set. Reading the Original
            ''' version throws until the row has been added and accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' An Expression set on this column makes its value computed from other columns. Every
            ''' row then recomputes it, and direct writes throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' An index of this column's Ordinal on a row gives the same cell as indexing with the
            ''' object, for as long as the Columns order does not change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' The lower-case-led name is used as it stands. Any string lookup of this column must
            ''' match that exact name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' A string lookup such as Columns("qIntSector") falls back to a case-insensitive match
            ''' when no exact match exists, but throws when two names differ only by case. The
            ''' object avoids both cases.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' Reading this property before the table's schema is set up returns whatever the field
            ''' holds at that moment, which can be Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' Setting a value through this column on a row whose RowState is Deleted throws
            ''' DeletedRowInaccessibleException. Check RowState first when rows may have been
            ''' deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' AutoIncrement on this column, if it is set, makes added rows get the next seed
            ''' value. A row that is added with an explicit value keeps that value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' The Caption of the returned column starts out equal to its ColumnName until it is
            ''' set. It is a display string only, and lookups ignore it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' GetChildRows and GetParentRow use the columns named in a DataRelation. If this
            ''' column takes part in one, changing its value can move the row to a different parent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The underscore in the name is part of the column's identifier. String lookups must
            ''' keep it exactly as written here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' A foreign key constraint that uses this column can cascade updates or deletes from a
            ''' parent table, so its values can change without a direct write through this accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Reading this property on a table cleared with Clear still returns the column. Clear
            ''' removes rows, not columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' Columns(ColumnName) on the returned object's name returns this same instance, so
            ''' both ways of getting the column agree while the schema is unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' A cell read through this column in a row from DataTable.Select is the same live
            ''' value as in Rows, because Select returns the table's own row objects, not copies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' DataRow.ItemArray orders its values by column Ordinal. Position-based code that uses
            ''' ItemArray must follow the column order, not the order of these properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' A table made with Clone has the same columns but new objects. Use that
                    ' table's own accessor to index its rows.
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' This property and the other lower-case-led ones keep the exact casing of their
            ''' column names. VB lookup is case-insensitive, but DataTable column lookup by name
            ''' string keeps case in mind when two names differ only by case. Use the property
            ''' rather than a typed string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' This is the only field read here. Assigning a new column to the field
                    ' changes what every later read returns.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' A value set through this column fires change events even when it equals the old
            ''' value, so handlers cannot assume a change event means a different value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' ImportRow and LoadDataRow fill this column by position or by name from the source.
            ''' Neither goes through this accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' The Namespace and Prefix of the returned column affect only XML reading and writing.
            ''' They play no part in row indexing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' A narrowing assignment into a numeric column, such as a Double into an Int32 column,
            ''' is converted by the column and throws when the value is out of range. The row keeps
            ''' its old value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' With Option Strict Off, late-bound code can read a cell through this column and
            ''' assign it to a typed variable without a cast. A DBNull then fails at run time, not
            ''' at compile time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The returned column's DataType cannot change once the table has rows. Setting it
            ''' then throws ArgumentException, so schema edits must happen while the table is empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges copies the changed rows into a new table that has its own column objects.
            ''' Index those rows with that table's columns, not with this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' Row values read through this column in a RowChanging handler show the Proposed
            ''' version. Original is available only when the row has been accepted before.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Names that start with a lower-case letter keep that letter in every string form of
            ''' the column: filters, sorts and XML element names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Load and a DataAdapter Fill match reader fields to columns by name. This
            ''' column is filled only when the source field's name matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' A value written through this column and then RejectChanges on the row restores the
            ''' Original value. An Added row is instead removed from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView built with a RowStateFilter of Deleted shows deleted rows. Reading them
            ''' through this column needs DataRowVersion.Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixingPriceColumn() As DataColumn
                Get
                    Return Me.columnFixingPrice
                End Get
            End Property
            
            ''' <summary>
            ''' The Table property of the returned column points back to this table. Code given only
            ''' the column can reach its rows through that link.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Reading this column in every row is linear in Count. Keep the column in a local
            ''' variable outside the loop to avoid a property call on each pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove on this column fails with ArgumentException when a constraint or
            ''' relation still uses it. The constraint or relation must be removed first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As DataColumn
                Get
                    ' A typed row indexed with this column and a typed row property read the same
                    ' cell, so the two views of the value never disagree.
                    Return Me.columnReferenceNo
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last column property. Keep new column properties and their fields in the
            ''' same pattern so the field and the accessor stay paired one to one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As DataColumn
                Get
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of property grids and designer binding lists. The
            ''' value still reflects Rows at the moment of reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every entry in Rows, including Deleted rows that have not been
                    ' accepted yet. It can therefore be larger than the number of rows a DataView
                    ' over this table shows. Because it is an instance property, it wins over the
                    ' LINQ Count extension the enumerable base would offer, so reading it never
                    ' walks the rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The Default keyword lets callers write table(i) for table.Item(i). With three rows,
            ''' table(2) is the last row and table(3) throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                Get
                    ' The cast is CType, not TryCast, so a row in Rows of any other type throws
                    ' InvalidCastException instead of returning Nothing. An index below zero, or
                    ' equal to or above Count, throws IndexOutOfRangeException from
                    ' DataRowCollection. Rows marked Deleted stay in Rows until AcceptChanges, so
                    ' an index can return a row whose RowState is Deleted. Reading that row's
                    ' current values throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one delegate type, so one handler can be attached to any of
            ''' them. Each event holds a reference to every subscriber. A handler added with
            ''' AddHandler keeps its object alive for as long as the table lives, unless it is
            ''' removed with RemoveHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers of each event run one after another, in the order they were added, on the
            ''' thread that raises the event. If one handler throws, the later handlers for that
            ''' raise do not run and the exception reaches the code that raised it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting and Deleted are separate events from Changing and Changed. A handler
            ''' attached only to the change events does not see deletions through these two.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' A RaiseEvent on an event with no handler attached does nothing, so raising these
            ''' events costs little when nobody listens. A handler can be removed with RemoveHandler
            ''' only by passing the same delegate that was added.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be of this table's row type, and it is appended at the end of Rows.
            ''' After the add, Count is one higher and Item(Count - 1) returns this row, as long as
            ''' nothing else was added in between.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' DataRowCollection.Add throws ArgumentNullException when the row is Nothing. It
                ' throws ArgumentException when the row already belongs to this table or to
                ' another one. So a row must come from this table's NewRow and be added only once.
                ' A row that breaks one of the table's constraints is rejected with an exception
                ' and stays out of Rows. The base DataTable RowChanging and RowChanged events fire
                ' inside this call with the Add action, before it returns. A handler that throws
                ' there also aborts the add.
                Me.Rows.Add(row)
            End Sub
        End Class
        
    End Class
    
End Namespace
