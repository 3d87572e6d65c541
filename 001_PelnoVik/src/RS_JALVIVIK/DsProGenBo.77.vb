Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
        
        ''' <summary>
        ''' Every Column property returns the stored DataColumn reference itself, not a copy.
        ''' Changing a property on the returned column, such as AllowDBNull, DefaultValue or
        ''' Expression, changes the schema of this table for every caller that shares it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                ' Callers can index a row by this column object instead of by the column name. A
                ' mistyped name string fails only at run time, while a missing property fails at
                ' build time.
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                ' BookValue and BookValue1Int are held in two separate fields. Both properties
                ' return a DataColumn, so choosing the wrong one still compiles and silently reads
                ' the other column's cells.
                Return Me.columnBookValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As DataColumn
            Get
                ' The property has no setter, so callers cannot swap in a different column. The
                ' only way to change this column is through members of the object it returns.
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                ' To build a Select filter or a Compute expression, take the name from
                ' MarketValueSCColumn.ColumnName instead of typing a literal. A later rename is
                ' then picked up wherever the property is used.
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                ' Reading row(MarketValueFCColumn, DataRowVersion.Original) returns the value from
                ' before the last unaccepted edit. A newly added row has no Original version, so
                ' that read throws VersionNotFoundException until AcceptChanges runs.
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
            Get
                ' Passing this column to row.IsNull tests for DBNull without reading the cell.
                ' Casting a DBNull cell to a numeric type instead throws InvalidCastException.
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As DataColumn
            Get
                ' The returned column belongs to this table only. Indexing a row of another table
                ' with it throws ArgumentException, even if that table has a column with the same
                ' name.
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As DataColumn
            Get
                ' A field of a reference type starts as Nothing. If columnExchgRate has not been
                ' assigned yet, the getter returns Nothing, and indexing a row with that result
                ' throws.
                Return Me.columnExchgRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
            Get
                ' The gains, accrual, amortisation and diminution groups below use the same access
                ' pattern. Their values are read through the returned DataColumn, so these getters
                ' never touch row data.
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As DataColumn
            Get
                ' UnrealisedGainsStock, DRGainsStock and CRGainsStock sit next to each other but
                ' are separate fields. Nothing here links them, so code that walks the whole group
                ' must name all three properties.
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As DataColumn
            Get
                ' Assigning through row(CRGainsStockColumn) = value raises the table's
                ' ColumnChanging and ColumnChanged events, the same as assigning by name.
                ' Validation attached to those events therefore runs either way.
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
            Get
                ' The Exchg group mirrors the Stock group above in naming only. A change made to
                ' one group's properties is not carried over to the other.
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As DataColumn
            Get
                ' Setting Caption on the returned column changes the header shown by bound grids,
                ' but not ColumnName. Lookups by name keep working after a caption change.
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As DataColumn
            Get
                ' Check the returned column's DataType before converting ValGains cells. The
                ' property itself says nothing about the stored type, since every getter here
                ' returns the same DataColumn type.
                Return Me.columnValGains
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As DataColumn
            Get
                ' The column's Ordinal gives its current position in Columns. That position shifts
                ' if a column before it is added or removed, so store the DataColumn object rather
                ' than a saved ordinal.
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As DataColumn
            Get
                ' Setting Expression on the returned column turns it into a computed column. Its
                ' cells then become read-only, and assigning to them throws.
                Return Me.columnRatio
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As DataColumn
            Get
                ' Errors can be attached to a single cell with row.SetColumnError(PriceCurrColumn,
                ' text). They are read back with GetColumnError, passing the same column object.
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                ' PurchaseYTM and ValueYTM are returned from separate fields. Neither getter
                ' compares or derives one value from the other.
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                ' row.Field(Of Decimal?)(ValueYTMColumn) turns a DBNull cell into Nothing instead
                ' of throwing, provided the column's DataType is Decimal.
                Return Me.columnValueYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                ' Two calls return the same object as long as the field is not reassigned between
                ' them. Comparing columns with Is therefore works, for example
                ' AccruedInterestColumn Is AccruedInterestColumn gives True.
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As DataColumn
            Get
                ' DRAccruedInt and CRAccruedInt shorten Interest to Int, unlike AccruedInterest
                ' above. A text search for one spelling misses the other.
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As DataColumn
            Get
                ' The property keeps the spelling of its field, columnAmortAccreation. The DR and
                ' CR variants below shorten it to AmortAccre, so searches for either spelling find
                ' only part of the group.
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As DataColumn
            Get
                ' Table.Compute("Sum(" & DiminutionColumn.ColumnName & ")", "") returns DBNull,
                ' not 0, when no row matches. Callers summing this group must test for DBNull
                ' before converting.
                Return Me.columnDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As DataColumn
            Get
                ' Setting DefaultValue on a returned column affects only rows created afterwards
                ' by NewRow. Rows already in the table keep their stored values.
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As DataColumn
            Get
                ' A DataColumn can belong to only one table. Adding the returned object to another
                ' table's Columns throws ArgumentException, so to duplicate the column, create a
                ' new DataColumn with the same name and type.
                Return Me.columnCRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' The q-prefixed columns and the i-, f- and va-prefixed columns further down are exposed
        ''' under the names they have in the table. Their property names must match the column names
        ''' the typed row uses, or lookups by name and by object will disagree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As DataColumn
            Get
                ' A DataView Sort string takes column names, not DataColumn objects. Sorting on
                ' this column therefore needs qIntSectorColumn.ColumnName.
                Return Me.columnqIntSector
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As DataColumn
            Get
                ' Setting Unique = True on the returned column adds a UniqueConstraint to the
                ' table. It throws at once if existing rows already hold duplicate values in
                ' qRank.
                Return Me.columnqRank
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As DataColumn
            Get
                ' Renaming the returned column through ColumnName leaves this property returning
                ' the same object. Code that indexes by the property keeps working, but code that
                ' still uses the old name string fails.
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
                Return Me.columnLCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                ' LCDColumn and NCDColumn return different fields despite the one-letter
                ' difference in their names. A slip between them compiles and reads the wrong
                ' column.
                Return Me.columnNCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As DataColumn
            Get
                ' The underscore is part of both the field name and the property name. Code that
                ' builds the property name from the column name must keep it.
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
                ' ExPreAcq, ExPreAcqSC and PreAcqSC are three separate fields. PreAcqSC differs
                ' from ExPreAcqSC only by the Ex prefix, so an autocomplete slip still compiles.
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
                ' Setting AllowDBNull = False on the returned column throws at once if any
                ' existing row holds DBNull in TestValue. It does not wait for the next Add.
                Return Me.columnTestValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
            Get
                ' Rows.Find searches only the table's PrimaryKey columns. Looking up a row by
                ' vaHedgeTagKey needs this column in PrimaryKey, or a Select filter built from its
                ' ColumnName.
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
            Get
                ' The i, f and va prefixes carry no type check in this code. Read DataType on the
                ' returned column for the real type of iMultiEvtFlag cells.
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
                ' fRefPrice and FixingPrice are read through separate fields. Neither getter links
                ' a reference price to a fixing price.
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
                ' Passing ValFlagColumn to row.HasVersion is not possible. HasVersion takes only a
                ' DataRowVersion, so version checks are per row, not per column.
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
                ' When MaturityProfit is aggregated with Compute over a filtered set, the filter
                ' string must also use ColumnName values. Mixing property names into that string
                ' fails when they differ from the stored names.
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
                ' qCPCode, qCurrencyPair and qDerType keep the q prefix of their fields.
                ' Expressions must use the ColumnName of the returned column, not a spelling
                ' guessed from the property.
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
                ' iCalcMethod is returned like every other column here. The getter applies no
                ' check on what values the column may hold, so any range rule has to be enforced
                ' where values are written.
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
                ' ReferenceNo has no prefix while qVoucherID below has one. Both are plain
                ' DataColumn references, and neither is marked as a key by this getter.
                Return Me.columnReferenceNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qVoucherIDColumn() As DataColumn
            Get
                ' This getter returns the last column reference exposed here. Count and Item below
                ' work on rows, not on columns.
                Return Me.columnqVoucherID
            End Get
        End Property
        
        ''' <summary>
        ''' Count comes straight from the Rows collection. An empty table therefore returns 0. Rows
        ''' marked Deleted but not yet accepted are still counted. For example, with 5 rows, calling
        ''' Delete on one leaves Count at 5 until AcceptChanges runs, and then Count drops to 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count is read fresh on each call, so a value cached before an Add or an
                ' AcceptChanges goes stale.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes table(i) shorthand for table.Item(i). The index is zero-based and must be
        ''' from 0 to Count - 1. For example, with Count = 3, only 0, 1 and 2 are valid. A negative
        ''' index or one equal to Count makes the Rows indexer throw IndexOutOfRangeException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Get
                ' Indexes follow the order of the Rows collection. Removing a row shifts every
                ' later row down by one, so indexes saved before a Remove or an AcceptChanges can
                ' point at a different row afterwards. A row returned here may be in the Deleted
                ' state, and reading its current values then throws
                ' DeletedRowInaccessibleException. Check RowState before reading. CType throws
                ' InvalidCastException if the stored row is not a
                ' pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share one handler type, so a single handler method can be attached to
        ''' any of them. Check the event arguments to tell the cases apart.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
        
        ''' <summary>
        ''' A handler attached with AddHandler keeps its target object reachable for as long as this
        ''' table lives. Detach it with RemoveHandler when the subscriber is discarded.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting and Deleted are declared separately from Changing and Changed. A handler that
        ''' must react to removals has to subscribe to the Deleting or Deleted events, not just the
        ''' Changing or Changed ones.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
        
        ''' <summary>
        ''' If a handler receives a row already in the Deleted state, reading its current values
        ''' throws DeletedRowInaccessibleException. Read them with DataRowVersion.Original instead.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be created by this table, normally through its NewRow, and must not already
        ''' be in a table. Rows.Add throws ArgumentNullException for Nothing. It throws
        ''' ArgumentException for a row that belongs to another table or that is already in this
        ''' one, so adding the same row twice fails. Column constraints such as AllowDBNull = False
        ''' or a unique key are checked during the Add. If a check fails, the Add throws and the row
        ''' stays out of the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            ' After a successful Add, the row's RowState is Added, and Count rises by one.
            Me.Rows.Add(row)
        End Sub
                
    End Class
    
End Class
End Namespace
