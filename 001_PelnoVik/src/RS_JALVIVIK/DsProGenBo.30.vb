' Defines a typed DataTable, nested in the DsProGenBo DataSet, that keeps one DataColumn reference
' per column and hands each one out through a read-only ...Column property. There are three ways
' to build the table. The public constructor names the table and runs InitClass between BeginInit
' and EndInit. The Friend constructor copies only table-level settings from an existing DataTable.
' The serialization constructor restores the table from SerializationInfo and then calls InitVars.
' Every Column property simply returns its field, so a property returns Nothing until its field
' has been set. Four events share one row-change handler type, so subscribers can follow row edits
' and deletions.
Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
        
        ''' <summary>
        ''' Typed table over the service's bond holding history. TypedTableBase(Of
        ''' pvLorvoVexPositionMstHstGetBNDHoldingRow) lets the rows be enumerated and queried as the
        ''' typed row class instead of plain DataRow. The XmlSchemaProvider attribute names
        ''' "GetTypedTableSchema" as a string. XML serialization looks that shared method up by
        ''' name, so renaming the method without changing this string breaks schema export. Each
        ''' field below holds one DataColumn object of the table. A field is Nothing until it is
        ''' assigned, and its property returns it as is.
        ''' </summary>
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' None of the three constructors below stores anything in this field or the ones after it,
        ''' so each holds Nothing unless InitClass or InitVars assigns it. A field only keeps a
        ''' reference: storing a DataColumn here does not add it to the table's Columns collection,
        ''' and removing the column from Columns leaves this field pointing at a column whose Table
        ''' is Nothing.
        ''' </summary>
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnMarketValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnDevCostFC As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnBookValue1Int As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnRefMarketValueFC As Global.System.Data.DataColumn
        
        Private columnLastMarketValue As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
        
        Private columnDRGainsStock As Global.System.Data.DataColumn
        
        Private columnCRGainsStock As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnDRGainsExchg As Global.System.Data.DataColumn
        
        Private columnCRGainsExchg As Global.System.Data.DataColumn
        
        Private columnValGains As Global.System.Data.DataColumn
        
        Private columnCheckValReturn As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnValueYTM As Global.System.Data.DataColumn
        
        Private columnAccruedInterest As Global.System.Data.DataColumn
        
        Private columnDRAccruedInt As Global.System.Data.DataColumn
        
        Private columnCRAccruedInt As Global.System.Data.DataColumn
        
        Private columnAmortAccreation As Global.System.Data.DataColumn
        
        Private columnDRAmortAccre As Global.System.Data.DataColumn
        
        Private columnCRAmortAccre As Global.System.Data.DataColumn
        
        Private columnDiminution As Global.System.Data.DataColumn
        
        Private columnDRDiminution As Global.System.Data.DataColumn
        
        Private columnCRDiminution As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnBndCalc_c As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
        Private columnExPreAcq As Global.System.Data.DataColumn
        
        Private columnExPreAcqSC As Global.System.Data.DataColumn
        
        Private columnPreAcqSC As Global.System.Data.DataColumn
        
        Private columnTestValue As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnqBndLink As Global.System.Data.DataColumn
        
        Private columnISINCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnIssuedSize As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnLowCostMV As Global.System.Data.DataColumn
        
        Private columnListedFlag As Global.System.Data.DataColumn
        
        Private columnIslamicFlag As Global.System.Data.DataColumn
        
        Private columnBndSecqRank As Global.System.Data.DataColumn
        
        Private columnRatingAgency As Global.System.Data.DataColumn
        
        Private columnSingleIssue As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnCoupon As Global.System.Data.DataColumn
        
        Private columnBndSecMaturityDate As Global.System.Data.DataColumn
        
        Private columnExcelBasis As Global.System.Data.DataColumn
        
        Private columnHolBasis As Global.System.Data.DataColumn
        
        Private columnSpread As Global.System.Data.DataColumn
        
        Private columnLCDAdj As Global.System.Data.DataColumn
        
        Private columnNCDAdj As Global.System.Data.DataColumn
        
        Private columnBndSecLCD As Global.System.Data.DataColumn
        
        Private columnBndSecNCD As Global.System.Data.DataColumn
        
        Private columnMaturityDate4NCD As Global.System.Data.DataColumn
        
        Private columnqBondType As Global.System.Data.DataColumn
        
        Private columnSpecialValuation As Global.System.Data.DataColumn
        
        Private columnCreditScore As Global.System.Data.DataColumn
        
        Private columnBndCustodian As Global.System.Data.DataColumn
        
        Private columnSecuredFlag As Global.System.Data.DataColumn
        
        Private columnForeignStock As Global.System.Data.DataColumn
        
        Private columnCallableDate As Global.System.Data.DataColumn
        
        Private columnBndTypeDesc As Global.System.Data.DataColumn
        
        Private columnTerm As Global.System.Data.DataColumn
        
        Private columnClass As Global.System.Data.DataColumn
        
        Private columnPayCoupon As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The order in which these fields are declared has no effect on column order in the table.
        ''' Each DataColumn's Ordinal comes from the order in which columns are added to Columns.
        ''' </summary>
        Private columnqInvType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Parameterless constructor for a table built from scratch. DebuggerNonUserCode makes the
        ''' debugger step over it under Just My Code, so stepping into it needs that option turned
        ''' off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor yields an empty table with no columns and a default name. The
            ' name is set next, and the columns are set up after that.
            MyBase.New
            ' A DataSet's Tables collection, XML reading and writing, and name-based merges all
            ' use this fixed name to match the table. Changing the string changes all three; for
            ' example, Tables("pvLorvoVexPositionMstHstGetBNDHolding") would then return Nothing.
            Me.TableName = "pvLorvoVexPositionMstHstGetBNDHolding"
            ' BeginInit and EndInit bracket InitClass so that the table treats the set-up as one
            ' initialization, which EndInit completes. InitClass has to stay between the two
            ' calls. If InitClass throws, the constructor fails and no table is returned.
            Me.BeginInit
            Me.InitClass
            ' EndInit runs only after InitClass returns, so any work the table deferred during
            ' initialization is completed with InitClass's changes already in place.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a new typed table that takes table-level settings from an existing DataTable. No
        ''' columns, rows or constraints are copied. This constructor calls neither InitClass nor
        ''' InitVars, so every column field is still Nothing when it returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The source's name is used rather than the fixed name from the public constructor, so
            ' the new table carries whatever name the source had, and lookups by name match it.
            Me.TableName = table.TableName
            ' table.DataSet is read without a Nothing check, so the source must belong to a
            ' DataSet; a stand-alone DataTable makes this line throw NullReferenceException.
            ' CaseSensitive is set only when it differs, because a table that never set it follows
            ' its DataSet. Example: source False, its DataSet True, so the new table is pinned to
            ' False, and "abc" and "ABC" compare equal in its filters and unique constraints.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name through ToString. Example: a source using "en-GB"
            ' under a DataSet using "en-US" gives two different strings, so the new table gets
            ' en-GB. If both print "en-US", nothing is assigned and the new table's Locale keeps
            ' following its DataSet. Locale drives string comparison and sorting in the table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule and is set only when the source's value differs from
            ' its DataSet's. Example: source "A" and DataSet "B" give the new table "A". Equal
            ' values leave it unset, so it keeps following the DataSet, which decides the XML
            ' namespace used when the table is written or read.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, so the new table
            ' always takes the source's values. Prefix is the XML prefix that goes with the
            ' table's namespace.
            Me.Prefix = table.Prefix
            ' MinimumCapacity sets how many rows the table reserves room for up front. It changes
            ' memory use only, not which rows the table holds.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. DataTable is ISerializable, so the runtime rebuilds a
        ''' serialized table of this type through this exact (info, context) signature. Changing its
        ''' parameters or removing it makes deserialization of this type fail. Protected keeps it
        ''' out of ordinary code while still letting derived classes chain to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base DataTable constructor reads the schema and rows back from info, so the
            ' columns exist again before the next line runs.
            MyBase.New(info, context)
            ' Nothing else in this constructor assigns the column fields. Without this call, every
            ' Column property would return Nothing on a deserialized table.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property only returns its stored field, with no lookup, creation or
        ''' check. Every read returns the same DataColumn object as long as the field is unchanged,
        ''' so Is comparisons between reads hold. Nothing comes back whenever the field was never
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
            Get
                ' Returning the object rather than the name lets callers write
                ' row(table.qMasterFlagColumn), which skips the search by name that a string index
                ' needs and keeps working even if the column's ColumnName changes later.
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        ''' <summary>
        ''' If this returns Nothing and the result is passed to a DataRow indexer, the indexer
        ''' throws ArgumentNullException. A column from a different table throws ArgumentException
        ''' instead, so the column object must come from the same table as the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        ''' <summary>
        ''' Filter strings in Select or DataView.RowFilter take names, so build them from
        ''' qMasterIDColumn.ColumnName rather than a literal. Example:
        ''' table.Select(qMasterIDColumn.ColumnName &amp; " = 5") returns each row whose value
        ''' equals 5, and no rows on an empty table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        ''' <summary>
        ''' A null cell reads back as DBNull.Value, not Nothing. Test row.IsNull(qProductTypeColumn)
        ''' before converting, because a direct CType of DBNull.Value to a value type throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        ''' <summary>
        ''' DataView sorts are strings as well. For example, view.Sort =
        ''' PurchaseDateColumn.ColumnName &amp; " DESC" orders the view with the highest values
        ''' first. The sort changes only the view's order, never the table's own row order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        ''' <summary>
        ''' row(MarketValueDateColumn, DataRowVersion.Original) reads the value as it was last
        ''' accepted, while the plain indexer reads the current value. After AcceptChanges the two
        ''' match. A newly added row has no Original version, so that read throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        ''' <summary>
        ''' Changing MaturityDateColumn's AllowDBNull or ReadOnly applies to every row at once. With
        ''' AllowDBNull False, assigning DBNull.Value throws NoNullAllowedException. With ReadOnly
        ''' True, assigning to a row already in the table throws ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' The getter hands out the live column, not a copy. Any change made through it, such as
        ''' DefaultValue, MaxLength or Expression, alters the table's schema for every user of this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetColumnError(qStockCodeColumn, text) marks a single cell. row.HasErrors and
        ''' table.GetErrors then report that row until row.ClearErrors removes the error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        ''' <summary>
        ''' ParcelIDColumn.Ordinal gives the column's position. Indexing by ordinal is fast but
        ''' breaks if columns are reordered or one is inserted before it; indexing by this object
        ''' does not break that way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        ''' <summary>
        ''' Compute takes a name inside its expression. For example, table.Compute("SUM(" &amp;
        ''' UnitFaceValueColumn.ColumnName &amp; ")", Nothing) adds up the non-null cells of every
        ''' row. The result is an Object, so check it for DBNull.Value before converting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' A DataColumn can belong to only one table at a time, so adding CostSCColumn to another
        ''' table's Columns throws ArgumentException. Use the table's Clone or Copy to get a
        ''' separate set of columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' Setting CostFCColumn.Unique = True adds a UniqueConstraint to the table. It throws at
        ''' once if two existing rows already share a value, and afterwards it rejects any edit that
        ''' would create a duplicate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' A value that cannot be converted to DevCostFCColumn's DataType is rejected on assignment
        ''' with an ArgumentException from the row indexer, and the cell keeps its previous value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
        ''' <summary>
        ''' Change tracking works per row, not per cell. Editing only the StatusColumn cell marks
        ''' the whole row Modified, and GetChanges then returns the whole row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        ''' <summary>
        ''' An Expression string that refers to this column by its ColumnName stops resolving if
        ''' that name changes. Code that holds the object from BookValueColumn keeps working.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookValue1Int
            End Get
        End Property
        
        ''' <summary>
        ''' When reading many rows, fetch MarketValueSCColumn into a local once before the loop.
        ''' Each property call is only a field read, but the local also makes it plain that every
        ''' row is read through the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        ''' <summary>
        ''' Row-change handlers receive the whole row, not the column that changed. To tell whether
        ''' MarketValueFCColumn changed, compare the Current and Original versions of the cell when
        ''' the row HasVersion(DataRowVersion.Original).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        ''' <summary>
        ''' The base DataTable ColumnChanging event reports the column in e.Column. A handler can
        ''' test e.Column Is RefMarketValueFCColumn to react to this cell only; the reference test
        ''' works because the getter always returns the same object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMarketValueFC
            End Get
        End Property
        
        ''' <summary>
        ''' Merge matches columns by name, not by object. When another table is merged into this
        ''' one, values land in LastMarketValueColumn only if the incoming column has the same
        ''' ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMarketValue
            End Get
        End Property
        
        ''' <summary>
        ''' A new row that never sets this cell gets ExchgRateColumn.DefaultValue. With no default
        ''' set and AutoIncrement off, the cell starts as DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        ''' <summary>
        ''' The Stock and Exchg gains columns, each an unrealised column plus a DR and a CR column,
        ''' are six separate columns. The getters tie no rule between them, so changing one cell
        ''' updates none of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnrealisedGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRGainsExchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        ''' <summary>
        ''' Like every getter here, ValGainsColumn is marked DebuggerNonUserCode, so the debugger
        ''' steps over the getter under Just My Code. Breakpoints belong in the calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValGains
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckValReturn
            End Get
        End Property
        
        ''' <summary>
        ''' Example: table.Select(RatioColumn.ColumnName &amp; " &gt; 0.5", RatioColumn.ColumnName
        ''' &amp; " DESC") returns the matching rows with the highest values first. A row whose cell
        ''' is null does not satisfy the comparison and is not returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        ''' <summary>
        ''' AccruedInterest and its DR and CR columns, along with the AmortAccreation and Diminution
        ''' groups below, follow the same three-column pattern as the gains columns. Each getter
        ''' returns only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAccruedInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRDiminution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' The column is returned as a live schema object. If it holds strings, setting MaxLength
        ''' on it makes any longer value throw on assignment, in every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
            Get
                ' qRankColumn's DataType decides how views sort it. Numbers sort by value, but if
                ' the column holds strings, "10" sorts before "9".
                Return Me.columnqRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        ''' <summary>
        ''' LCDColumn and NCDColumn are separate from the LCDAdj, NCDAdj, BndSecLCD and BndSecNCD
        ''' fields declared above. Each field holds its own DataColumn, and reading one tells
        ''' nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' Like each getter, TestValueColumn has no setter. Callers can change the column's
        ''' properties but cannot replace which DataColumn this property exposes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestValue
            End Get
        End Property
        
        ''' <summary>
        ''' The KeyInDate and KeyInBy getters only return their columns and do not stamp values into
        ''' rows. Whatever these cells hold must be written by the code that adds or edits the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation built on ISINCodeColumn needs parent and child columns of the same
        ''' DataType. While constraints are enabled, each non-null child value must exist in the
        ''' parent column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' GetChildRows and GetParentRow work through DataRelation objects, not columns. A relation
        ''' on qIssuerCodeColumn must be in the DataSet's Relations before those calls can use it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                ' An IssuedSizeColumn value that does not fit the column's DataType fails on
                ' assignment with an exception from the row indexer and is not truncated.
                Return Me.columnIssuedSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                ' Filters and sorts on StockCurrencyColumn compare strings using the table's
                ' Locale and CaseSensitive, which the Friend constructor may pin to the source
                ' table's values.
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' If InactiveColumn holds Boolean values, the filter InactiveColumn.ColumnName &amp; " =
        ''' False" keeps only the rows set to False. A row whose cell is null matches neither True
        ''' nor False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndSecqRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndSecqRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatingAgencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatingAgency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SingleIssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSingleIssue
            End Get
        End Property
        
        ''' <summary>
        ''' view.RowFilter = FrequencyColumn.ColumnName &amp; " = 2" hides the other rows from the
        ''' view only. The table keeps every row, and setting RowFilter to Nothing shows them again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        ''' <summary>
        ''' The typed handler gives subscribers the typed row rather than a plain DataRow.
        ''' RowChanging, RowChanged, RowDeleting and RowDeleted share this one handler type, so a
        ''' single method can be attached to all four.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanging As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Subscribing keeps the handler's target alive for as long as the table is reachable. When
        ''' a short-lived object subscribes to a long-lived table, detach it with RemoveHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanged As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' A handler that reads a row already in the Deleted state must use
        ''' DataRowVersion.Original. Reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleting As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting a row that was still in the Added state removes it outright and leaves it
        ''' Detached with no Original version, so a RowDeleted handler has no old values to read for
        ''' such a row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleted As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
