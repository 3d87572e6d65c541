Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn object, not a value from any row. Pass
            ''' it to the row indexer, as in row(table.StatusColumn), rather than a column name
            ''' string. A renamed or removed column then fails at compile time, instead of
            ''' Columns("Status") returning Nothing at run time. The DebuggerNonUserCode attribute
            ''' makes the debugger step over these getters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    ' Every call returns the same instance held in the field, so two results can
                    ' be compared with Is. The accessor works the same whether the table holds
                    ' zero rows or many.
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' The column object also exposes ColumnName, so string-based APIs such as Select
            ''' filters or DataView.Sort can be built from BookValueColumn.ColumnName and still
            ''' follow a rename of the column instead of holding a stale literal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    ' If columnBookValue was never assigned, this returns Nothing, and indexing a
                    ' row with Nothing throws rather than reading a value.
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Each table owns its own column objects. Passing this column to the indexer of a row
            ''' from another table, or from a Clone or Copy of this table, therefore throws
            ''' ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    ' row.IsNull(BookValue1IntColumn) tests for DBNull before a read, so a stored
                    ' DBNull is found before it reaches a cast that would fail.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' For a numeric column, Compute("Sum(" &amp; MarketValueSCColumn.ColumnName &amp; ")",
            ''' "") adds the field over the rows. With rows holding 100 and 250 it returns 350. With
            ''' no rows it returns DBNull, not zero, so the result needs a DBNull check before
            ''' conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    ' The DataType of the returned column cannot be changed once the table holds
                    ' data in it. Setting it then throws ArgumentException.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' row(MarketValueFCColumn, DataRowVersion.Original) reads the value as last accepted.
            ''' A row in Added state has no Original version, so this read throws
            ''' VersionNotFoundException; check row.HasVersion first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' row.Field(Of T)(MarketValueFCColumn) returns Nothing for DBNull when T is a
                    ' nullable type. When T is a non-nullable value type, it throws
                    ' InvalidCastException on DBNull.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Because the property hands out the live column object, setting its properties
            ''' changes them for every caller. With ReadOnly set True, assigning to this field on a
            ''' row already in the table throws ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Expression on the returned column turns it into a computed column whose
            ''' value is derived from other columns. Writing to it through a row then throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging or ColumnChanged handler on this table, e.Column Is
            ''' ExchgRateColumn picks out changes to this field without comparing name strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Inside ColumnChanging, assigning a new e.ProposedValue when e.Column is this
                    ' column changes the value that ends up stored in the row.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' The Ordinal of the returned column is its position in Columns and in row.ItemArray.
            ''' If Ordinal is 8, row.ItemArray(8) holds this field's value. LoadDataRow also takes
            ''' its value array in Ordinal order, so a misplaced entry lands in another field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort takes names, so a descending sort on this field is written as
            ''' DRGainsStockColumn.ColumnName &amp; " DESC". In ascending order, rows holding DBNull
            ''' come before rows with values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' A Select filter needs the name in brackets when it holds spaces or operator
            ''' characters, as in "[" &amp; CRGainsStockColumn.ColumnName &amp; "] &gt; 0".
            ''' Bracketing every time keeps the filter valid whatever the column is renamed to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' The property name need not match the column's ColumnName, which can be changed at
            ''' run time. String lookups should take ColumnName from this object rather than copying
            ''' the property name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' AllowDBNull on the returned column decides whether a field may hold DBNull. With it
            ''' False, assigning DBNull.Value to this field on a row throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on the returned column is copied into each row that NewRow creates. A
            ''' new row starts with it unless the caller overwrites the field before adding the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' For a string column, MaxLength limits what may be stored. With MaxLength 10, storing
            ''' an 11-character string throws ArgumentException, and -1 means no limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' Caption falls back to ColumnName while unset, so a bound grid shows the column name
            ''' unless Caption is assigned on this object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique True on the returned column adds a UniqueConstraint to the table's
            ''' Constraints. Setting it while two rows already share a value in this field throws.
            ''' After that, assigning a duplicate value throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' Table on the returned object points back to this table, so code given only the
            ''' column can still reach the rows. It becomes Nothing if the column is removed from
            ''' Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' The table enumerates as typed rows. A query such as table.Where(Function(r) Not
            ''' r.IsNull(PurchaseYTMColumn)) therefore needs no cast and skips rows whose field is
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Comparisons of values read through this column follow its DataType. In a Double
            ''' column, 0.1 + 0.2 does not equal 0.3 exactly, while in a Decimal column it does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Writes made between BeginEdit and EndEdit are held as the Proposed version, which
            ''' row(ValueYTMColumn, DataRowVersion.Proposed) reads. EndEdit makes it Current, and
            ''' CancelEdit discards it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation or ForeignKeyConstraint built on this column needs the matching
            ''' column in the other table to have the same DataType. A mismatch throws when the
            ''' relation or constraint is created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' ExtendedProperties on the returned column holds caller-defined key and value pairs.
            ''' They are attached to the column object itself and not to any row, so each row does
            ''' not carry its own copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping controls how WriteXml emits this field. Element is the default,
            ''' Attribute writes it as an attribute of the row element, and Hidden leaves it out of
            ''' the output.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds DateTime values, DateTimeMode decides how they are stored. Once
            ''' the table has rows, the mode can only switch between Unspecified and
            ''' UnspecifiedLocal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges returns a new table with its own column objects. This column cannot index
            ''' rows of that result, so use the result's columns or this column's ColumnName there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Aggregates in Compute skip DBNull. For this column, Max over the values 5, DBNull
            ''' and 9 gives 9, and Sum over them gives 14.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find works only through the table's PrimaryKey. Assigning PrimaryKey =
            ''' {DRDiminutionColumn} also forces this column to be unique and non-null, and Find
            ''' returns Nothing when no row has the given key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView filtered on this column keeps tracking the table. Rows added or changed
            ''' later enter or leave the view without rebuilding it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' A data adapter filling this table matches result columns by ColumnName. If this
            ''' column's ColumnName no longer matches the query result, the default schema action
            ''' adds a new column for that result, and this one stays unfilled unless a mapping is
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' Equality tests in Select filters on string columns follow the table's CaseSensitive
            ''' setting, which is False unless set. So 'ab' matches 'AB' until CaseSensitive is
            ''' True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' A sort on this column follows its DataType. Numbers stored as strings sort as text,
            ''' so "10" comes before "9", while an integer column puts 9 first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' A test of e.Column or a name-looked-up column with Is against BoardColumn is True
            ''' only when both come from the same table instance, not from a copy with the same
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' The column objects carry the name, type and null rules that Add checks against.
            ''' Changing a column's AllowDBNull or Unique settings changes which rows Add accepts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' AutoIncrement on the returned column fills each new row with the next
                    ' counter value. With seed 1 and step 1, three rows get 1, 2 and 3, and the
                    ' counter does not reuse a value after a row is removed.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    ' Merge pairs this table's columns with the other table's by ColumnName. Under
                    ' the default MissingSchemaAction.Add, a column whose name differs in the
                    ' other table arrives as an extra column rather than filling this one.
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    ' RejectChanges on a row puts back the Original value of this field. For a row
                    ' still in Added state, it removes the row from the table instead.
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    ' SetColumnError(BndCalc_cColumn, text) on a row attaches a message to this
                    ' field. The row's HasErrors turns True, and the table's GetErrors lists the
                    ' row until ClearErrors is called.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.ToTable(True, ExFaceValueColumn.ColumnName) gives one row per
                    ' distinct value of this field. Two rows holding "A" and one holding "B" yield
                    ' a table of 2 rows.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    ' In Select filters, Like accepts a wildcard only at the start or end, so "A*"
                    ' matches values beginning with A. A pattern with a wildcard in the middle,
                    ' such as "A*B", throws when the filter is evaluated.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    ' In a filter or Expression, IsNull(name, 0) replaces DBNull with 0 for this
                    ' field. A row holding DBNull therefore passes a test for equality with 0.
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    ' The IN operator in filters lists literal values, as in name & " IN
                    ' ('A','B')". Values must match the column's DataType, or evaluation throws.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    ' Columns.IndexOf(TestValueColumn) returns -1 once this object is no longer in
                    ' the table's Columns. That gives a check before indexing rows with it.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    ' Making this column part of PrimaryKey sets its AllowDBNull to False. Rows
                    ' holding DBNull in it must be filled before the key is assigned.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Convert(name, 'System.Int32') in a filter or Expression changes the field's
                    ' type for the comparison only. The stored value keeps the column's own
                    ' DataType.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' For a numeric column, an Expression on another column can multiply by this
                    ' field by name. That computed value follows every change to this field
                    ' without extra code.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' row(fRefPriceColumn) returns Object, so a value read this way must be
                    ' converted before arithmetic. A DBNull stored there fails that conversion.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    ' Select(filter, sort) returns a new array of rows each time. Rows added
                    ' afterwards do not appear in an array already returned, unlike a DataView
                    ' over the same column.
                    Return Me.columniDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' An Expression cannot refer to its own column. Setting one on this column
                    ' that names ValFlag itself throws.
                    Return Me.columnValFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    ' Row-by-row writes to this column raise ColumnChanging and ColumnChanged each
                    ' time. BeginLoadData suspends constraint checks and index upkeep during bulk
                    ' loads, and EndLoadData checks them again.
                    Return Me.columnDuration
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    ' AcceptChanges copies the Current value of this field into Original for every
                    ' row. A later RejectChanges can no longer return to earlier values.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' The filter "Len(" & StockCurrencyColumn.ColumnName & ") = 3" keeps rows
                    ' whose string in this field is 3 characters long. DBNull rows fail the test.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Parent and Child in Expressions reach through a DataRelation. If this column
                    ' is in a relation, another table can read it as Parent.name without copying
                    ' the value.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    ' Column names are matched without case when no other column differs only by
                    ' case. Columns("QCURRENCYPAIR") can then still find this column, but an
                    ' exact-case lookup avoids that ambiguity.
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Copy of the table duplicates rows and schema with new column objects. This
                    ' column then cannot index the copy's rows, just as with Clone.
                    Return Me.columnqDerType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixingPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' The Original and Current versions of this field can both be read while a row
                    ' is Modified. Their difference is what a change in this field amounts to
                    ' since the last AcceptChanges.
                    Return Me.columnFixingPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning the same value this field already holds still raises
                    ' ColumnChanging and ColumnChanged, and can move the row's RowState to
                    ' Modified.
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' A Unique constraint on this column treats DBNull as a value in its own right
                    ' when AllowDBNull is True, so whether two DBNull rows are accepted follows
                    ' the constraint rules.
                    Return Me.columnValCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As Global.System.Data.DataColumn
                Get
                    ' Computing on this column during DataView filtering uses the row's Current
                    ' version by default. Deleted rows drop out of a view set to CurrentRows.
                    Return Me.columnReferenceNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Like the other accessors, this returns the field without checking it.
                    ' Removing the column from Columns leaves this property returning an object
                    ' whose Table is Nothing.
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) only hides this property from designer property grids; it has no
            ''' effect on code that reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Reads the live row collection, so the value changes as rows are added or
                    ' removed, and it is zero for an empty table. Rows marked deleted stay in
                    ' Rows, and are counted here, until changes are accepted. A loop from 0 to
                    ' Count - 1 can therefore meet deleted rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(0) gives the first row already typed and the
            ''' caller needs no cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException when index is below zero or not
                    ' below Count. With Count = 3, indexes 0, 1 and 2 are valid and Item(3)
                    ' throws. The CType throws InvalidCastException if a stored row is not of the
                    ' typed row class. A row marked deleted is still returned here, but reading
                    ' its current values throws DeletedRowInaccessibleException, so check RowState
                    ' before reading.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events use the same handler delegate type, so one method can be attached to
            ''' any of them. With no handler attached, a RaiseEvent on one of them does nothing and
            ''' does not throw.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Attach handlers with AddHandler or WithEvents on a variable of this table type. A
            ''' handler attached to one of these four does not receive the other three.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Shares its handler type with the Changing and Changed events. One method can serve
            ''' all four, but each event needs its own AddHandler, since one AddHandler binds a
            ''' single event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' The table keeps a reference to each attached handler's object while it lives.
            ''' RemoveHandler is needed to let a short-lived subscriber be collected before the
            ''' table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists; it neither creates nor fills one. After a successful
            ''' add, Count rises by one and the row's RowState becomes Added until AcceptChanges is
            ''' called on the row, table or dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' DataRowCollection.Add throws ArgumentNullException for Nothing. It throws
                ' ArgumentException when the row is already in this table or belongs to another
                ' table, so the row must come from this table's NewRow and be added only once. A
                ' constraint breach, such as a duplicate unique key or a Nothing in a column that
                ' disallows nulls, throws here and leaves the row out of the table.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
