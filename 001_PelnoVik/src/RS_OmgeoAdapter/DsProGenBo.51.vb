Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Global.System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            
            ''' <summary>
            ''' The XmlSchemaProvider attribute on this class names GetTypedTableSchema as the
            ''' static method XmlSerializer calls to get this table's XML schema, so renaming that
            ''' method without also changing the attribute string breaks XML serialization of the
            ''' table. Each field below holds one DataColumn and is exposed only through the
            ''' matching read-only ...Column property.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' Every field here starts as Nothing, the default for a reference type, and no
            ''' constructor body in this class assigns one in its own statements. Each ...Column
            ''' property therefore hands out whatever its field holds at the moment it is read,
            ''' which is Nothing until some assignment has run.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            ''' <summary>
            ''' These are instance fields, not Shared ones, so two tables of this class each own
            ''' separate DataColumn objects. A column taken from one table and used on a row of the
            ''' other makes the DataRow indexer throw ArgumentException, because the column does not
            ''' belong to that row's table.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            ''' <summary>
            ''' None of these fields is declared ReadOnly, so any member of this class can reassign
            ''' one. If a field is pointed at a column other than the one in this table's Columns
            ''' collection, its property and a lookup by name in Columns stop agreeing, and code
            ''' using the two routes sees different columns.
            ''' </summary>
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' A field's name is not the column's ColumnName. Columns(name), Select filters,
            ''' Compute expressions and DataView sort and filter strings all match against
            ''' ColumnName. Renaming a field or property leaves those strings untouched, and
            ''' changing a ColumnName leaves the field and property names unchanged.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' A field holds the DataColumn object itself, so setting that column's ColumnName
            ''' later does not detach it. The field still refers to the same object and lookups
            ''' through the property keep working, while string lookups that use the old name stop
            ''' finding the column.
            ''' </summary>
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            ''' <summary>
            ''' Removing a column from Columns does not clear its field. The field keeps referring
            ''' to the removed DataColumn, whose Table is then Nothing, and using it on one of this
            ''' table's rows throws ArgumentException.
            ''' </summary>
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            ''' <summary>
            ''' Once the table holds data, a column's DataType can no longer be changed: the
            ''' DataType setter throws. Any change of type therefore has to happen before rows are
            ''' loaded.
            ''' </summary>
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            ''' <summary>
            ''' Columns(name) first looks for an exact match and then for one that differs only in
            ''' letter case. A name in the wrong case still finds its column unless two columns
            ''' differ only by case, in which case the lookup throws.
            ''' </summary>
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            ''' <summary>
            ''' A column's position in Columns follows the order of the Columns.Add calls, not the
            ''' order of these declarations. The column's Ordinal, not the field order, gives the
            ''' index that row.ItemArray uses for it.
            ''' </summary>
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnqCurrencyPair As DataColumn
            
            Private columnqDerType As DataColumn
            
            Private columnUnderlyingAsset As DataColumn
            
            Private columnDayCountBasis As DataColumn
            
            Private columnValCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqFloatCurrency As DataColumn
            
            Private columnCapValue As DataColumn
            
            ''' <summary>
            ''' The base DataTable deserialization constructor restores columns into Columns but
            ''' cannot assign these private fields of the derived class. Right after
            ''' MyBase.New(info, context) every field here still holds Nothing, so any assignment of
            ''' them has to come later, in this class's own code.
            ''' </summary>
            Private columnSecondPrincipal As DataColumn
            
            ''' <summary>
            ''' This public constructor builds an empty, standalone table under the fixed name
            ''' below. Its column setup runs inside a BeginInit/EndInit pair.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless DataTable constructor creates a table with no columns and no
                ' rows that belongs to no DataSet. CaseSensitive, Locale and Namespace therefore
                ' keep DataTable defaults until the table is added to a DataSet. The fixed name is
                ' set only by the statement that follows.
                MyBase.New
                ' DataSet.Merge and ReadXml match tables by TableName, so this string must stay
                ' identical to the table name used in the data the service returns. If the two
                ' differ, incoming rows land in a separate table instead of this typed one.
                Me.TableName = "pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"
                ' BeginInit puts the table into initialising mode, so the setup done by InitClass
                ' is treated as one batch. The work the table postpones during this mode is
                ' completed at EndInit.
                Me.BeginInit
                ' Of the three constructors, only this one calls InitClass. The serialization
                ' constructor skips it, and the copy constructor calls neither InitClass nor
                ' InitVars. Instances built by different constructors therefore start in different
                ' states, and any code added here to set up columns must stay between BeginInit
                ' and EndInit.
                Me.InitClass
                ' EndInit must follow InitClass and not precede it. If it comes first, the setup
                ' runs outside initialising mode and nothing is left for EndInit to complete.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor copies only table-level settings from an existing table: name, case
            ''' sensitivity, locale, namespace, prefix and minimum capacity. It copies none of the
            ''' source's columns, rows or constraints.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor is Friend, so only code in the same assembly can call it. It
                ' only reads the source table and keeps no link to it, so later edits to either
                ' table do not reach the other. It calls neither InitClass nor InitVars, so every
                ' ...Column field of the new instance stays Nothing unless something assigns it
                ' afterwards.
                MyBase.New
                ' The source table must belong to a DataSet. The comparisons below read
                ' table.DataSet, and when that is Nothing they throw a NullReferenceException
                ' before any setting is copied.
                Me.TableName = table.TableName
                ' In ADO.NET, a DataTable whose CaseSensitive is never set explicitly follows the
                ' CaseSensitive value of the DataSet that holds it. Copying only when the source
                ' differs from its DataSet keeps that link: a source that merely inherited the
                ' value leaves this table inheriting too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Example: the source's CaseSensitive is True and its DataSet's is False. True
                    ' differs from False, so this table is set to True and keeps True even after
                    ' it joins a DataSet whose value is False. If both are False, nothing is
                    ' assigned, and this table goes on following whatever DataSet it joins.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name, not by object identity. Two separate
                ' CultureInfo instances for "en-US" therefore count as equal, and nothing is
                ' copied. As with CaseSensitive, an unset locale stays inherited from whichever
                ' DataSet this table later joins.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Example: the source has Locale de-DE inside a DataSet with en-US. The
                    ' culture names differ, so the locale is copied. Locale governs how the table
                    ' compares and sorts strings, so a copy with a different locale can match and
                    ' order the same text differently from the source.
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same rule. A DataTable without an explicit namespace takes
                ' the DataSet's, which decides the XML namespace its rows are written under. The
                ' value is copied only when the source had overridden it.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Example: the source's Namespace is "alpha" in a DataSet whose Namespace is
                    ' "beta". The strings differ, so "alpha" is copied. When both are "beta",
                    ' nothing is assigned, and the new table takes whatever namespace its own
                    ' DataSet later has, which need not match the source's.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without the comparison with the DataSet
                ' used for the settings above.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sets how many rows the table reserves room for up front. It
                ' does not limit the row count and does not change any data.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the deserialization constructor for binary and remoting serialization, which
            ''' the Serializable attribute allows. Unlike the public constructor, it does not call
            ''' InitClass.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base DataTable constructor restores the table's schema and rows from the
                ' SerializationInfo, so the columns come from the serialized state and are not
                ' built here.
                MyBase.New(info, context)
                ' InitVars runs only after the base constructor has finished the restore. Moving
                ' it before MyBase.New is not possible in Visual Basic, and the state it reads
                ' exists only after the restore.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every ...Column property returns its backing field as stored and does no lookup by
            ''' name. Passing one of these DataColumn objects to a row indexer avoids the string
            ''' lookup that row("ColumnName") performs on each access.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' Reading this property has no side effects and does not throw. When the field
                    ' is Nothing it returns Nothing, and a caller that then passes that to a
                    ' DataRow indexer gets ArgumentNullException.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat these members as external code. With
            ''' Just My Code enabled, stepping into a property such as this one steps over it, and
            ''' breaking here needs that option turned off.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' DataColumn is a class, so the caller receives a reference to this table's
                    ' column. Settings changed through it, such as AllowDBNull, DefaultValue or
                    ' ColumnName, apply to the table's column and are seen by every other caller.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' The property has no setter, so callers cannot swap the column object. They
                    ' can only change settings on the one it returns.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    ' row.IsNull with this column object tests for DBNull before a read.
                    ' Converting a DBNull value to a value type such as Date or Decimal with CType
                    ' throws InvalidCastException, so a column that may hold DBNull needs this
                    ' check first.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' The DataRow indexer that takes a DataColumn also has an overload with a
                    ' DataRowVersion. row(PurchaseDateColumn, DataRowVersion.Original) reads the
                    ' value as it stood at the last AcceptChanges, and reading Original on a row
                    ' added since then throws VersionNotFoundException.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    ' String expressions for Select, Compute or a DataView RowFilter cannot take a
                    ' DataColumn. Building them from this column's ColumnName keeps them in step
                    ' with the actual name instead of a hard-coded copy that a rename would leave
                    ' behind.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' These column objects can go into a PrimaryKey array. The PrimaryKey setter
                    ' requires every column to belong to this table, so passing one taken from
                    ' another instance of the class throws ArgumentException.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' Setting AllowDBNull to False on a column that already holds DBNull in some
                    ' row throws an exception, and the setting stays unchanged. Existing DBNull
                    ' values have to be replaced first.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' An aggregate through Compute, such as a Sum over this column, returns DBNull
                    ' when no row matches the filter. A total over an empty selection therefore
                    ' needs a DBNull check before it is converted to a number.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' Setting Expression on a column makes it computed and read-only. Assigning a
                    ' value to that column in a row then throws ReadOnlyException, so a column can
                    ' take values either by assignment or by expression, not both.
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
                    ' A value that cannot be converted to the column's DataType is rejected when
                    ' it is assigned to a row. For example, text that is not a number, assigned to
                    ' a numeric column, throws ArgumentException.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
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
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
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
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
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
                    ' DefaultValue on a column applies only to rows created by NewRow after it is
                    ' set. Rows that already exist keep their stored values.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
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
                    ' On a String column, MaxLength limits the stored length. Assigning a longer
                    ' string to a row throws ArgumentException rather than cutting the value
                    ' short.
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
                    ' Setting Unique to True adds a UniqueConstraint to the table's Constraints. A
                    ' later duplicate value then throws ConstraintException while constraints are
                    ' enforced, and turning Unique on when duplicates already exist throws as
                    ' well.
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
                    ' ReadOnly on the column, unlike the read-only property here, blocks writes to
                    ' the value once a row belongs to the table. The value can still be set while
                    ' a new row is being filled in, before it is added.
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
                    ' Caption defaults to ColumnName, and bound grids show it in the column
                    ' header. Changing it affects only display and leaves every lookup by name as
                    ' it was.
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
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
                Get
                    ' ColumnMapping decides how WriteXml writes this column: as an element, an
                    ' attribute, simple content, or not at all when it is Hidden. Changing it
                    ' changes the XML shape that other readers of the data receive.
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    ' ExtendedProperties and other settings on the returned column are shared by
                    ' every caller, because all of them get the same object. A value stored there
                    ' by one part of the program is seen by all the others.
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapValueColumn() As DataColumn
                Get
                    Return Me.columnCapValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    ' This is the last ...Column property. A column added to the table without a
                    ' matching field and property can still be reached through Columns by name,
                    ' but not through any property of this class.
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from the property grid and designers. It does not hide
            ''' Count from code or from late-bound access.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges
                    ' removes them, so Count can be larger than the number of rows that can still
                    ' be read. Rows created with NewRow but never added, which are Detached, are
                    ' not counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item is the default property, so table(i) returns the i-th row already cast to the
            ''' typed row class. The index is zero-based and runs over the same Rows collection that
            ''' Count measures.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                Get
                    ' An index below zero or not less than Count makes the Rows indexer throw
                    ' IndexOutOfRangeException. The index can also reach a Deleted row, and
                    ' reading that row's current values throws DeletedRowInaccessibleException, so
                    ' callers that may have deleted rows should check RowState first. The cast
                    ' succeeds only when the stored row is an instance of the typed row class.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are declared on this class and are separate from the base
            ''' DataTable events RowChanging, RowChanged, RowDeleting and RowDeleted. Declaring them
            ''' does not subscribe to the base events, so a handler attached here runs only when
            ''' this class raises the typed event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers for this event and the other three use the same typed change-event handler
            ''' delegate. A method written for the base DataTable events, which take a
            ''' DataRowChangeEventArgs, cannot be attached to these events unless its signature
            ''' matches that delegate.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers of this event run one after another on the thread that raises it, in the
            ''' order they were added. An exception thrown by one handler stops the handlers after
            ''' it from running and passes to the code that raised the event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' A handler added with AddHandler keeps its target object reachable for as long as
            ''' this table is. When a handler's target is no longer needed while the table lives on,
            ''' detach the handler with RemoveHandler. If a handler receives a row that has already
            ''' been deleted, only its Original version can be read, and only if the row had been
            ''' accepted before.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
