Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Each DataColumn field below stays Nothing until the table's columns are bound, so
            ''' the matching property returns Nothing if read earlier. Declaration order here has no
            ''' effect on the column order of the table or of its XML. The XmlSchemaProvider
            ''' attribute on this class makes XmlSerializer call a static method named
            ''' GetTypedTableSchema to obtain the table's schema, so that method name and the
            ''' attribute string must change together. Because the class inherits TypedTableBase, it
            ''' can be enumerated directly as a sequence of typed rows, for example in a LINQ query,
            ''' without casting each DataRow. The class is Partial, so further members can be added
            ''' in a separate file under the same class and namespace.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' Code inside this class can read these fields directly. Code outside reaches each
            ''' column only through its matching Column property, because the fields are Private and
            ''' the properties are Public.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            ''' <summary>
            ''' The fields are not declared ReadOnly, so they can be assigned after a constructor
            ''' has finished. Any later rebinding of the columns depends on that, since a ReadOnly
            ''' field can be set only inside a constructor.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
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
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            ''' <summary>
            ''' columnBndSecqRank and columnqRank are two separate column objects. Writing a value
            ''' through one of them leaves the other cell in the same row unchanged. The same holds
            ''' for columnBndSecMaturityDate and columnMaturityDate.
            ''' </summary>
            Private columnBndSecqRank As DataColumn
            
            Private columnRatingAgency As DataColumn
            
            Private columnSingleIssue As DataColumn
            
            Private columnFrequency As DataColumn
            
            Private columnCoupon As DataColumn
            
            Private columnBndSecMaturityDate As DataColumn
            
            Private columnExcelBasis As DataColumn
            
            Private columnHolBasis As DataColumn
            
            Private columnSpread As DataColumn
            
            Private columnLCDAdj As DataColumn
            
            Private columnNCDAdj As DataColumn
            
            ''' <summary>
            ''' columnLCD, columnLCDAdj and columnBndSecLCD are three independent column objects,
            ''' and the NCD fields form the same kind of set. A row holds one cell for each, and no
            ''' cell follows another unless an Expression is set to link them.
            ''' </summary>
            Private columnBndSecLCD As DataColumn
            
            Private columnBndSecNCD As DataColumn
            
            Private columnMaturityDate4NCD As DataColumn
            
            Private columnqBondType As DataColumn
            
            Private columnSpecialValuation As DataColumn
            
            Private columnCreditScore As DataColumn
            
            Private columnBndCustodian As DataColumn
            
            Private columnSecuredFlag As DataColumn
            
            Private columnForeignStock As DataColumn
            
            Private columnCallableDate As DataColumn
            
            Private columnBndTypeDesc As DataColumn
            
            Private columnTerm As DataColumn
            
            ''' <summary>
            ''' The column prefix keeps this name legal as written. A bare identifier Class is a
            ''' reserved word in Visual Basic and would need square brackets.
            ''' </summary>
            Private columnClass As DataColumn
            
            Private columnPayCoupon As DataColumn
            
            Private columnqInvType As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name must equal the name this table has in the data exchanged with the
                ' service. DataSet merges and XML reads match tables by name, so rows read or
                ' merged under another name would not land in this table.
                MyBase.New
                ' A standalone table accepts any name here without a duplicate check. The check
                ' happens only when the table is added to a DataSet's Tables collection, where a
                ' name and namespace already in use raise DuplicateNameException.
                Me.TableName = "pvLorvoVexPositionMstHstGetBNDHolding"
                ' BeginInit and EndInit bracket InitClass so that the table can hold back work
                ' that depends on the full set of columns, such as constraints and expression
                ' columns, until every column is in place. EndInit must follow InitClass. A table
                ' left between the two calls stays in its initialising state.
                Me.BeginInit
                ' Of the three constructors, only this one calls InitClass. The Friend constructor
                ' and the serialization constructor never do.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' The source table must belong to a DataSet. Each comparison below reads its DataSet
            ''' property, so a standalone table raises NullReferenceException here before any
            ''' setting is copied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Only table-level settings are taken from the source table. No columns, rows,
                ' constraints or relations are copied, and the source table is not changed.
                MyBase.New
                ' The name is copied unchanged. Adding the new table to the same DataSet as its
                ' source, under the same namespace, raises DuplicateNameException, because two
                ' tables in one DataSet may share a name only when their namespaces differ.
                Me.TableName = table.TableName
                ' A DataTable whose CaseSensitive has never been set follows its DataSet's value.
                ' The flag is set here only when the source differs from its DataSet. When they
                ' match, the new table is left unset and keeps following whatever DataSet it
                ' joins, including later changes to that DataSet's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive governs string comparison in Select filters, sorting and
                    ' unique constraints. With it False, "ABC" and "abc" count as equal, so a
                    ' unique constraint rejects the second of the two and a filter for "abc" also
                    ' matches "ABC".
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which is the culture name. A source
                ' table using "en-GB" inside a DataSet using "en-US" has its locale copied. When
                ' both are "en-US", nothing is set and the new table keeps inheriting. Two
                ' cultures with the same name count as equal even if they were created with
                ' different settings.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale supplies the culture used to compare strings in sorts, filters and
                    ' constraints. Copying it keeps the new table's ordering the same as the
                    ' source table's, and it leaves stored values unchanged.
                    Me.Locale = table.Locale
                End If
                ' The XML namespace follows the same rule as above. It is set only when the source
                ' table overrides its DataSet's namespace and is otherwise left to be inherited. A
                ' namespace that differs from the one the service expects changes how the table's
                ' XML is matched when read back.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, since there is no DataSet value
                ' for them to inherit from. MinimumCapacity only sizes the initial row storage. A
                ' source value of 500 lets the new table take 500 rows before growing its storage,
                ' and it sets no upper limit on the row count.
                Me.Prefix = table.Prefix
                ' A new DataTable starts with MinimumCapacity 50, so a source left at that default
                ' passes 50 along. The value is a storage hint and says nothing about how many
                ' rows the source actually holds.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The constructor is Protected, so outside code cannot call it. Serialization reaches
            ''' it through reflection, and a subclass may chain to it. The context argument is only
            ''' handed on to the base constructor and is not read here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialization data, but it
                ' cannot assign this class's private column fields, so they are still Nothing when
                ' it returns. InitVars runs only after that restore, once the restored columns
                ' exist. Binary deserialization of this Serializable class calls this constructor,
                ' and without it that deserialization fails with a SerializationException.
                MyBase.New(info, context)
                ' InitClass is not called on this path. The columns come from the serialized data
                ' instead of being built again, so only the fields need binding.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes a debugger with Just My Code enabled step over these
            ''' getters instead of stopping in them. GeneratedCode marks them for code-analysis
            ''' tools. Neither attribute changes what a getter returns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' The property returns the DataColumn object itself. Row access through it, as
                    ' in row(table.qMasterFlagColumn), skips the lookup by name that a string
                    ' index needs. It also keeps working if the column's ColumnName is later
                    ' changed, where a lookup by the old name string would fail. The same holds
                    ' for every column property below. The properties are ReadOnly, so a column
                    ' can only be replaced through the table's Columns collection, never through
                    ' them.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Through this column object, a row's value from before the last AcceptChanges
                    ' can be read as row(table.HistoryDateColumn, DataRowVersion.Original). A row
                    ' added since then has no Original version, and that read throws
                    ' VersionNotFoundException.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' Passing this column to row.IsNull tests for DBNull without reading the
                    ' value. That lets a null cell be detected before a cast that would fail on
                    ' DBNull.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    ' Select filters and Expression strings take column names, not objects. Filter
                    ' text built from table.qProductTypeColumn.ColumnName stays in step with a
                    ' renamed column. A name containing spaces or special characters must then be
                    ' wrapped in square brackets.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' ReadOnly here applies to the property, not to the column. AllowDBNull,
                    ' DefaultValue or the column's own ReadOnly flag can still be changed through
                    ' the returned object, and each change applies to every row of the table.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    ' DataType can be changed through the returned object only while the column
                    ' holds no data. Once any row has a value in it, the assignment throws
                    ' ArgumentException.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' Ordinal on the returned column gives its position in Columns, which is also
                    ' its index in row.ItemArray. For a column at ordinal 6, row.ItemArray(6) and
                    ' row(table.MaturityDateColumn) read the same value.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' A column object works only with rows of the table it belongs to. Passing it
                    ' to a row of another table throws ArgumentException, even when that table has
                    ' a column of the same name.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' In a ColumnChanging or ColumnChanged handler on this table, the test
                    ' e.Column Is table.qStockCodeColumn identifies a change to this column by
                    ' reference, without comparing name strings.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    ' Setting Unique = True on the returned column adds a UniqueConstraint to the
                    ' table. After that, a second row with the same value throws
                    ' ConstraintException. If duplicates already exist, setting Unique fails at
                    ' once.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' If this column holds a numeric type, table.Compute("Sum(" & name & ")", "")
                    ' adds its values and skips DBNull cells. For example, cells 100, DBNull and
                    ' 50 give 150.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    ' Setting Expression on the returned column turns it into a computed column.
                    ' Its values are then derived from other columns, and writing to it directly
                    ' throws ReadOnlyException. An expression that names a column the table lacks
                    ' is rejected.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' table.Columns.Remove(table.StatusColumn) detaches the column, but this
                    ' property keeps returning the detached object, whose Table is then Nothing.
                    ' Using it on a row afterwards throws ArgumentException.
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    ' Caption on the returned column defaults to ColumnName. Caption plays no part
                    ' in lookups by name, in filter text or in XML element names, so changing it
                    ' affects display only.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    ' A value written through this column whose type differs from DataType is
                    ' converted when possible. A value that cannot be converted throws
                    ' ArgumentException, and the message names the column and the type it
                    ' expected.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    ' A DataView sorts with text such as table.MarketValueSCColumn.ColumnName & "
                    ' DESC". Sort text, like filter text, carries names and not column objects.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    ' Assigning an array of column objects to PrimaryKey makes each key column
                    ' refuse DBNull and, for a one-column key, repeated values. Rows.Find then
                    ' looks rows up by that key.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    ' DataSet.Merge matches columns by ColumnName, not by object. An incoming
                    ' column under another name is added or dropped according to
                    ' MissingSchemaAction, while this property keeps pointing at the existing
                    ' column.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    ' table.GetChanges returns a new table whose column objects differ from this
                    ' one's. Values in that copy must be read by name or through the copy's own
                    ' column properties.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' DefaultValue on the returned column fills the cell of each row made by
                    ' NewRow when no value is given. Changing DefaultValue later leaves rows
                    ' already created as they are.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    ' Reading row(col) returns DBNull.Value for a null cell, not Nothing.
                    ' Converting that result to a numeric variable, for example with CDbl, throws
                    ' InvalidCastException.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    ' Writing a cell through this column on an Unchanged row marks the row
                    ' Modified. AcceptChanges then makes the new value the Original one, and
                    ' RejectChanges restores the old value.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    ' Between row.BeginEdit and EndEdit, writes through this column go to a
                    ' Proposed version. row(col, DataRowVersion.Proposed) reads that version until
                    ' EndEdit commits it or CancelEdit discards it.
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    ' MaxLength on the returned object applies only to string columns, where -1
                    ' means no limit. With MaxLength 3, assigning a four-character string throws
                    ' ArgumentException.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    ' A DataRelation built from column objects needs parent and child columns of
                    ' the same DataType. Mismatched types throw InvalidConstraintException when
                    ' the relation is created.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' On a row that has been deleted but not yet accepted, row(col) throws
                    ' DeletedRowInaccessibleException. row(col, DataRowVersion.Original) still
                    ' reads the old value.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' The Field(Of T) extension accepts this column object. With a nullable T, it
                    ' turns DBNull into Nothing where a plain cast would throw.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' ColumnMapping on the returned column decides how WriteXml writes it. Element
                    ' is the default, Attribute writes the value as an attribute of the row
                    ' element, and Hidden leaves the column out of the XML.
                    Return Me.columnqRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' Setting AllowDBNull False on the returned column makes any write of DBNull
                    ' throw NoNullAllowedException. A row that ends an edit with a null in this
                    ' column throws the same exception.
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' If this column holds DateTime, its DateTimeMode decides whether values are
                    ' kept and serialized as Local, Utc, Unspecified or UnspecifiedLocal. Changing
                    ' the mode once rows exist is restricted.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' row.SetColumnError takes a column object. An error set this way makes
                    ' row.HasErrors and table.HasErrors True until row.ClearErrors removes it.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' In filter text, a single quote inside a string literal must be doubled. The
                    ' value it's is written 'it''s'.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' LIKE in Select and RowFilter accepts the * or % wildcard only at the start
                    ' or end of a pattern. A pattern such as 'a*b' is rejected.
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' If this column holds Boolean, a filter compares it as Name = True or Name =
                    ' False. A DBNull cell matches neither comparison.
                    Return Me.columnInactive
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecqRankColumn() As DataColumn
                Get
                    Return Me.columnBndSecqRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingAgencyColumn() As DataColumn
                Get
                    ' table.Columns.IndexOf(table.RatingAgencyColumn) gives the same position as
                    ' Ordinal. It returns -1 once the column has been removed from this table.
                    Return Me.columnRatingAgency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SingleIssueColumn() As DataColumn
                Get
                    Return Me.columnSingleIssue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' These events belong to each table instance. A table built by the Friend constructor
            ''' is a new object and starts with no handlers attached, even when the source table has
            ''' some. Handlers must therefore be attached to every instance that needs them.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanging As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' When no handler is attached, a raise of this event does nothing. RaiseEvent checks
            ''' for handlers itself, so no null test is needed. Handlers run one after another in
            ''' the order they were attached, on the raising thread.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanged As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' A handler that throws passes its exception to the code that raised the event.
            ''' Handlers attached after it do not run for that raise.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleting As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' An attached handler keeps its target object reachable for as long as the table is
            ''' reachable. RemoveHandler is therefore needed when a short-lived object listens to a
            ''' long-lived table.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleted As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
