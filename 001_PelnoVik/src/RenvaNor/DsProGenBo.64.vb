Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute on each getter makes the debugger, with Just My
            ''' Code on, step over the getter instead of into it. An exception raised while using
            ''' the returned column therefore shows at the caller's line.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' Returns the stored DataColumn itself, so repeated calls give the same
                    ' object. It can be used directly as the key in row(column) or compared by
                    ' reference.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Holding the returned column and indexing rows with it, as row(BookValueColumn),
            ''' skips the name lookup that row("...") does on every call. This is worth doing inside
            ''' loops over many rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' Same stored-reference getter as StatusColumn. Renaming the field or property
                    ' changes the public surface that callers bind to.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Each getter is a ReadOnly property, so callers cannot swap in another DataColumn.
            ''' They can still change the object returned, and settings such as ReadOnly or
            ''' DefaultValue then apply to the table for every caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' If the column is later removed through Columns.Remove, this getter still
                    ' returns the same object, but its Table is then Nothing and it no longer
                    ' indexes this table's rows.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' A DataColumn belongs to at most one table. Using this reference to index a row of a
            ''' different table throws ArgumentException, even if that table has a column with the
            ''' same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' Changing ColumnName on this object changes what name-based lookups and
                    ' filter strings must use. Code that holds this reference keeps working,
                    ' because the getter returns the field and does no lookup by name.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Select, Compute, DataView.RowFilter and DataView.Sort take column names inside
            ''' strings. This object helps there only through its ColumnName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    ' A cell with no value reads back through row(column) as DBNull.Value, not
                    ' Nothing. Callers test IsDBNull or row.IsNull(column) before converting the
                    ' value.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn.Ordinal on the returned object gives its position in Columns.
            ''' row(ordinal) and row(column) reach the same cell until the columns are reordered.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    ' The getter only reads a field, so it costs the same on every call. Callers
                    ' may call it inside row loops without caching the result.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Comparing column references with Is tests identity. Two DataColumn objects from
            ''' different tables are never the same object, even when their ColumnName matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    ' Assigning through row(LastMarketValueColumn) on a row in the Deleted state
                    ' throws DeletedRowInaccessibleException, as it does for any column.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' The exchange-rate column is handed out as a live object. Setting its Expression
            ''' would turn it into a computed column, and its values could then no longer be
            ''' assigned directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' The getter returns only the column object. Any conversion between currencies
                    ' using this rate is left to callers.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' The table's ColumnChanging and ColumnChanged events report the column being edited
            ''' in e.Column. Comparing e.Column with this reference by Is picks out edits to this
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' During an edit begun with BeginEdit, row(column, DataRowVersion.Proposed)
                    ' reads the pending value and row(column, DataRowVersion.Current) reads the
                    ' value from before the edit.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' The Stock group has three getters: UnrealisedGainsStock, DRGainsStock and
            ''' CRGainsStock. The Exchg group further on follows the same three-name pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    ' The DR and CR columns each have their own field and getter. Swapping either
                    ' pair here would silently send callers to the other column.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Nothing in these getters ties the CR value to the DR value or to the unrealised
            ''' total. Any balance between them holds only if the code that fills the rows keeps it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    ' DataType on this object can be changed only while the column holds no data.
                    ' A change after rows are loaded throws ArgumentException, so type changes
                    ' belong before any data is loaded.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' This starts the same three-column layout as the Stock group, each column with its
            ''' own field. Code that treats both groups alike must call the Exchg getters by name as
            ''' well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' row.IsNull(UnrealisedGainsExchgColumn) reports whether the cell holds
                    ' DBNull. The caller does not need to compare the boxed value with
                    ' DBNull.Value.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Because a column cannot be added to two tables, copying this column's shape into
            ''' another table goes through DataTable.Clone, not through reuse of this reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    ' Caption defaults to ColumnName. Setting Caption on this object changes the
                    ' header text some bound grids show, without affecting any lookup by name.
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    ' AllowDBNull on this object decides whether a null write is accepted. With it
                    ' set to False, assigning DBNull.Value throws NoNullAllowedException.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Binding a control to the table goes by ColumnName, so the property name here and the
            ''' column's name can differ without affecting binding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' If the column holds strings, MaxLength limits writes through any reference,
                    ' this one included, and a longer value throws ArgumentException.
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique on this object adds a UniqueConstraint to the table. Rows.Add then
            ''' throws ConstraintException for a repeated value in this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    ' A DefaultValue set on this object fills the cell in rows made by NewRow.
                    ' Readers of new rows then see that value instead of DBNull.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True on this object makes later assignments to this column,
            ''' through any indexer, throw ReadOnlyException once a row is in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    ' ColumnMapping on this object controls whether WriteXml writes the value as
                    ' an element, an attribute, or hidden.
                    Return Me.columnRatio
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    ' ExtendedProperties on this object is a per-column bag. Every caller that
                    ' holds the reference sees and shares the same entries.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Ordinal follows the order in which columns were added to the table, not the
            ''' order of these getters. Moving a getter in source changes nothing at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' Reading row(column, DataRowVersion.Original) on an Added row throws
                    ' VersionNotFoundException. Such a row has no original values until
                    ' AcceptChanges runs.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' RejectChanges puts back this column's Original value for Modified rows and removes
            ''' Added rows altogether.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    ' GetChanges returns copies of the changed rows in a new table whose columns
                    ' are new objects. This reference cannot index those copies; use the copy
                    ' table's own columns.
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Accrued interest has the same three-getter layout as the gains groups: the total
            ''' first, then DR, then CR.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    ' Expression strings set on other columns can refer to this column only
                    ' through its ColumnName text, never through this object.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' DRAccruedInt and CRAccruedInt use a shorter stem than AccruedInterest, so a text
            ''' search for one spelling misses the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    ' HasVersion(DataRowVersion.Proposed) is True only during an edit. Checking it
                    ' before reading this column's Proposed value avoids VersionNotFoundException.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    ' DataSet.Merge matches incoming columns by name, not by this object. A source
                    ' column with another name lands in a new column or is dropped, depending on
                    ' MissingSchemaAction.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' The spelling AmortAccreation is part of both the property name and the field name,
            ''' and callers must match it exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' With Option Strict Off, callers that reach this property through an Object
                    ' are late-bound. A rename then fails only at run time with
                    ' MissingMemberException, not at build time.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' The three-getter layout again: AmortAccreation, then DR and CR with the shortened
            ''' AmortAccre stem.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' SetOrdinal on this object moves the column within Columns and renumbers the
                    ' columns after it. This shifts any row(index) lookup done by integer
                    ' position.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    ' Removing this column from the table while a constraint or another column's
                    ' Expression depends on it throws ArgumentException.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' The Diminution group repeats the order used above: the total, then DR, then CR.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    ' SetAdded and SetModified change a row's state without touching this column's
                    ' value. They affect only what GetChanges and later updates pick up.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    ' This is the last of the DR and CR pairs. Every pair in this table, from
                    ' gains through diminution, puts the DR getter before the CR getter.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' From here on several getter names start with a lowercase prefix. Each prefix stands
            ''' as written and carries into the matching column field name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Same stored-reference getter. A caller that reads this before the field is
                    ' assigned gets Nothing.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    ' DataView.Find on a view sorted by this column searches by value and returns
                    ' -1 when no row matches.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' DataTable.Select returns plain DataRow objects. Each result must be cast to
                    ' the typed row class before its typed members can be reached.
                    Return Me.columnqRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' Load from a DataReader and LoadDataRow match source fields to this column by
                    ' ColumnName, not by this object.
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' Rows reached through Item stay live in the table. A value written through
                    ' this column shows at once in any DataView built over the table.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' Short names such as LCD are kept as written in both the getter and its
                    ' field.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    ' LCDColumn and NCDColumn differ by one letter and return different fields. A
                    ' typo between them still compiles and silently reads the other column.
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    ' The underscore and trailing c in this name are part of the column name as
                    ' used here, so lookups must match it exactly.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    ' ExFaceValue, ExPreAcq and ExPreAcqSC carry an Ex prefix, while PreAcqSC
                    ' below does not. Each has its own field.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    ' ExPreAcq and ExPreAcqSC differ only by the SC suffix, the same pattern seen
                    ' in MarketValueSC and MarketValueFC.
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
                    ' PreAcqSC and ExPreAcqSC are separate columns. Writing to one leaves the
                    ' other unchanged.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' This getter, like every getter here, checks nothing about the stored value.
                    ' Range or sign rules for this column are not enforced here.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' Same stored-reference getter. The lowercase prefix is part of the property
                    ' name that callers must use.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' A flag read through row(column) comes back as Object. Converting it with
                    ' CBool or CInt throws InvalidCastException when the cell holds DBNull.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' Arithmetic on a value read through this column needs a DBNull check first.
                    ' Under late binding, DBNull.Value times a number throws InvalidCastException.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    ' fRefPrice and RefMarketValueFC share a Ref stem but are unrelated fields,
                    ' and these getters do not link them.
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
                    ' ValFlag, ValCode and ValGains share a Val stem but are three separate
                    ' columns.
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
                    ' StockCurrency and PriceCurr are separate columns. Nothing here checks
                    ' whether they agree for a given row.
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
                    ' Like the amount columns, FixingPrice comes back from row(column) as Object.
                    ' Callers convert it and handle DBNull themselves.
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
                    Return Me.columnValCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As DataColumn
                Get
                    ' This getter does not enforce unique ReferenceNo values. A duplicate is
                    ' rejected only if a UniqueConstraint or primary key covers the column.
                    Return Me.columnReferenceNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As DataColumn
                Get
                    ' This is the last column getter. A new column needs a matching field, a
                    ' getter and its assignment kept together.
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from property grids in designers, though code can still
            ''' read it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' this can exceed the number of live rows. Detached rows made by NewRow but
                    ' never added are not counted. An empty table gives 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item is the Default property, so table(i) is shorthand for it. Example: with three
            ''' rows and the first deleted but not yet accepted, Count is 3 and table(0) is that
            ''' deleted row. A loop from 0 to Count - 1 should check RowState before reading fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                Get
                    ' The index is zero-based over Rows in insertion order, deleted-but-unaccepted
                    ' rows included. An index below 0 or at or above Count throws
                    ' IndexOutOfRangeException. CType throws InvalidCastException if a stored row
                    ' is not of the typed row class. Reading a field of a returned Deleted row
                    ' throws DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This table declares its own typed events, separate from the base DataTable
            ''' RowChanging, RowChanged, RowDeleting and RowDeleted events. Handlers added here are
            ''' not attached to the base events, and handlers on the base events are not attached
            ''' here.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Uses the same typed handler delegate as the Changing event. A handler can be shared
            ''' between the two.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Uses the same typed handler delegate as the other three row events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Uses the same typed handler delegate as the other three row events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' In typical use a row is made with NewRow and cast to the typed row, its columns are
            ''' set, and then it is passed here. After the call its RowState is Added and Count
            ''' grows by one, for example from 4 to 5.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' Rows.Add sets the row state to Added and enforces the table's constraints. It
                ' throws ArgumentNullException for Nothing and ArgumentException if the row
                ' already belongs to this or another table, so the row must come from this table
                ' and be added only once. A constraint violation throws and leaves the row out of
                ' the table.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
