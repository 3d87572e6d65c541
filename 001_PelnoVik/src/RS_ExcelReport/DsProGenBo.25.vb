Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Each column of the bond holding table has one private DataColumn field, exposed
            ''' read-only through the matching XxxColumn property. The base TypedTableBase(Of
            ''' pvLorvoVexPositionMstHstGetBNDHoldingRow) makes enumeration and LINQ over the table
            ''' yield typed rows rather than plain DataRow. The XmlSchemaProvider attribute names
            ''' GetTypedTableSchema as the static method the XML serializer calls to get this
            ''' table's schema, so that method must keep that exact name. The Serializable attribute
            ''' and the protected serialization constructor together let the table be serialized and
            ''' restored as a whole.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each column field is an instance field, so every table object has its own DataColumn
            ''' objects. A column taken from one instance cannot index rows of another instance,
            ''' even one of this same type.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The field type is plain DataColumn, so the declaration fixes no data type. What
            ''' PurchaseDate actually holds is set by the DataColumn's own DataType property, read
            ''' as PurchaseDateColumn.DataType.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDate, BndSecMaturityDate and MaturityDate4NCD are three separate fields, and
            ''' this class applies no rule from one of them to the others.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ParcelID is declared like its neighbours. Nothing in the declaration marks it unique
            ''' or part of a key; that is decided by the column's Unique property or the table's
            ''' constraints.
            ''' </summary>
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
            
            ''' <summary>
            ''' ExchgRate is a column of its own, with no computed link in this class to the amount
            ''' columns declared around it.
            ''' </summary>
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
            
            ''' <summary>
            ''' The fields with a lower-case q prefix are used as named. The prefix is part of the
            ''' identifier and appears the same way in each matching XxxColumn property.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LCD, NCD and their Adj and BndSec variants are six independent fields spread through
            ''' this list. Assigning one never assigns another.
            ''' </summary>
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TestValue is declared like every other column field and gets no special handling in
            ''' this class.
            ''' </summary>
            Private columnTestValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are declared side by side but are not linked. Setting one on a
            ''' row leaves the other untouched.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ISINCode is an ordinary DataColumn field. Whether its values must be unique is a
            ''' property of the column object, not of this declaration.
            ''' </summary>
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
            
            ''' <summary>
            ''' BndSecqRank is declared apart from qRank, which comes earlier in the list. Once
            ''' assigned, the two fields refer to different DataColumn objects.
            ''' </summary>
            Private columnBndSecqRank As Global.System.Data.DataColumn
            
            Private columnRatingAgency As Global.System.Data.DataColumn
            
            Private columnSingleIssue As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnCoupon As Global.System.Data.DataColumn
            
            Private columnBndSecMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExcelBasis and HolBasis are two separate column fields. A value in one does not
            ''' constrain the other.
            ''' </summary>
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
            ''' qInvType closes the field list. The order of these declarations has no effect on
            ''' column order in the table, which follows the order columns were added to Columns.
            ''' </summary>
            Private columnqInvType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This is the public constructor, which builds a complete, empty table. With Just My
            ''' Code enabled, the debugger does not stop inside members marked DebuggerNonUserCode;
            ''' turn that option off to step through them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' MyBase.New runs the TypedTableBase constructor, which yields a table with no
                ' name, no columns and no rows. Every later step in this constructor builds on
                ' that blank state.
                MyBase.New
                ' The name is set before InitClass runs, so the table already carries it while its
                ' columns are being set up. TableName is also the key for DataSet.Tables(name) and
                ' the element name for each row when the table is written as XML. Changing the
                ' literal breaks both lookups by the old name and reading XML written under it.
                Me.TableName = "pvLorvoVexPositionMstHstGetBNDHolding"
                ' BeginInit puts the table into initialisation mode, so the schema work done by
                ' InitClass is applied together at EndInit rather than piece by piece.
                Me.BeginInit
                ' No Try/Finally surrounds InitClass. If it throws, the exception leaves the
                ' constructor before EndInit, and no table is returned to the caller.
                Me.InitClass
                ' EndInit has to follow BeginInit. Without it, the table would remain in
                ' initialisation mode and deferred work would never be applied.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor is Friend, so only code in the same assembly can call it. It makes
            ''' an empty table that carries the source's name and any settings the source overrides
            ''' relative to its DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The same parameterless base constructor is used here. This table starts blank
                ' and takes nothing from the source argument until the assignments below run.
                MyBase.New
                ' A Nothing table argument throws NullReferenceException here, before any setting
                ' is copied.
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the source's DataSet. When it
                ' matches, it stays unset here, so the table keeps inheriting the value from
                ' whatever DataSet it later joins. The source table must belong to a DataSet: if
                ' table.DataSet is Nothing, this line throws NullReferenceException, and only the
                ' table name will have been copied.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' Assigning CaseSensitive fixes the value on this table, so string comparisons
                    ' in Select filters, sorting and unique constraints follow it whatever DataSet
                    ' the table later joins. Example: with False, a filter for abc also matches
                    ' ABC; with True it does not.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, which is the culture name. Two
                ' separate CultureInfo objects for the same culture therefore count as equal, and
                ' nothing is copied. Example: a source table on fr-FR inside an en-US DataSet
                ' gives this table fr-FR, while en-US inside en-US leaves Locale inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Assigning Locale fixes the culture this table uses for string comparison, in
                    ' the same way that CaseSensitive is fixed above. It no longer follows the
                    ' Locale of a DataSet the table joins later.
                    Me.Locale = table.Locale
                End If
                ' This follows the same rule as CaseSensitive and Locale: the namespace is set
                ' explicitly only when the source overrides its DataSet's. Otherwise the table
                ' keeps inheriting the DataSet namespace used when it is written as XML.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace decides the XML namespace of this table's elements when the table
                    ' is written as XML. Once it is set here, a later change to the DataSet's
                    ' namespace no longer reaches this table.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without comparison, so after this
                ' constructor they always equal the source's. No columns, rows or constraints of
                ' the source are copied. Neither InitClass nor InitVars runs here, so every
                ' private column field is left unset by this constructor. Until something else
                ' sets them, each XxxColumn property returns Nothing.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is the number of rows the table reserves room for before it has
                ' to grow. It affects memory use and speed, not which rows or how many rows the
                ' table can hold.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Binary deserialization looks up a constructor with exactly the parameters
            ''' (SerializationInfo, StreamingContext) by reflection. Removing it or changing its
            ''' signature makes deserializing this table fail with a SerializationException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table's schema and data from info. Everything
                ' below depends on that state already being in place.
                MyBase.New(info, context)
                ' InitVars is called only after the base constructor, so it works on the restored
                ' columns. Unlike the public constructor, this path never calls InitClass.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' qMasterFlagColumn is the first of the column getters. Each getter below has the same
            ''' shape, Public ReadOnly with a Get that only returns its field, so none of them
            ''' creates, checks or caches anything.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' The property returns the DataColumn object itself, not a value from any row.
                    ' Because DataColumn is a reference type, changing its properties through this
                    ' reference (for example AllowDBNull or DefaultValue) changes the live column
                    ' of this table. The column can be used as an indexer on any row of this
                    ' table, as in row(table.qMasterFlagColumn). It returns Nothing whenever the
                    ' field was never assigned.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' A date column read through row(HistoryDateColumn) comes back as Object. A null value
            ''' arrives as DBNull.Value, and a direct cast to Date throws InvalidCastException, so
            ''' test row.IsNull(HistoryDateColumn) first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' HistoryDate is reached through the same live-reference getter as every other
                    ' column. The same rules apply: it returns the table's own DataColumn, or
                    ' Nothing if the field was never assigned.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a row with this DataColumn object skips the lookup by name in the
                    ' Columns collection. It also keeps working if the column's ColumnName is
                    ' later changed.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Using this column on a row that belongs to a different table throws
                    ' ArgumentException, because a DataColumn belongs to exactly one table.
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    ' PurchaseDate is read the same way as HistoryDate. A null date arrives as
                    ' DBNull.Value, not as Nothing or a default Date, so check IsNull before
                    ' converting.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' MarketValueDate is separate from PurchaseDate and MaturityDate. Nothing in
                    ' this class compares or orders these three dates against one another.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    ' This returns the MaturityDate column only. BndSecMaturityDate and
                    ' MaturityDate4NCD are distinct fields, so code that needs one of those must
                    ' use that column rather than this one.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' qFundCode is returned as the live column. Setting qFundCodeColumn.ReadOnly =
                    ' True makes later writes to that column on existing rows throw
                    ' ReadOnlyException.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' This column also works with row(qStockCodeColumn, DataRowVersion.Current)
                    ' and with row.HasVersion checks, so a caller can compare a row's current and
                    ' original values for it.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    ' ParcelID is returned as is. Whether its values must be unique can be read
                    ' through ParcelIDColumn.Unique; the getter itself enforces nothing.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' UnitFaceValue is handed back as the column. The getter neither scales nor
                    ' converts the values the rows hold.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Before reading CostSC or CostFC as a number, check IsNull. An empty cell comes back
            ''' as DBNull.Value, and CDec(DBNull.Value) throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' CostSC and CostFC are distinct columns with separate fields and getters.
                    ' Reading or changing one has no effect on the other through this class.
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting CostFCColumn.DefaultValue through this reference changes the value
                    ' NewRow puts into this column for each row created afterwards. Rows that
                    ' already exist keep their values.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    ' DevCostFC is a column of its own, not computed from CostFC by this class. If
                    ' a DataColumn.Expression is set on it through this reference, the column
                    ' becomes computed and read-only, and assigning to it throws.
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    ' Status is returned without any interpretation of its values. If it holds
                    ' text, Select filters over it compare according to this table's CaseSensitive
                    ' and Locale settings.
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    ' BookValue and BookValue1Int have separate fields and separate getters, and
                    ' neither getter ever returns the other's column.
                    Return Me.columnBookValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    ' BookValue1IntColumn is a public member name. Renaming it changes this
                    ' table's public surface and breaks every caller that uses it.
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort and Select take column names as strings, not DataColumn objects. To
            ''' sort by this column, pass MarketValueSCColumn.ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    ' MarketValueSC, MarketValueFC and RefMarketValueFC are three distinct
                    ' columns. Nothing in this class keeps their values consistent with one
                    ' another.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' MarketValueFC can be totalled over the table with DataTable.Compute. Compute
                    ' takes an expression string, so build that string from
                    ' MarketValueFCColumn.ColumnName.
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    ' RefMarketValueFC returns its own column object. Both this and
                    ' MarketValueFCColumn are plain DataColumn, so a caller who mixes them up gets
                    ' the wrong column without any error.
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    ' LastMarketValue is only handed back as a column. The getter looks up no
                    ' earlier row or date to produce it.
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    ' ExchgRate values are returned unchanged. No amount column is multiplied or
                    ' divided by this rate inside this class, so any converted figure must come
                    ' from another column or from the caller.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' The row indexer returns DBNull.Value for a missing gain figure, not zero. Summing
            ''' gain values without an IsNull test throws on the first empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' UnrealisedGainsStock, DRGainsStock and CRGainsStock are separate columns,
                    ' each with its own field. This class does not derive one from the others.
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' DRGainsStock is returned as its own column. A caller that needs a combined
                    ' figure across DRGainsStock and CRGainsStock must add the two values per row
                    ' itself.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' The table's ColumnChanging and ColumnChanged events pass the changed column
                    ' in their event arguments. Comparing e.Column with CRGainsStockColumn using
                    ' Is picks out changes to this column.
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Reading any of these three through row(col, DataRowVersion.Original) gives the value
            ''' as of the last AcceptChanges. Rows in the Added state have no Original version, and
            ''' that read throws VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' UnrealisedGainsExchg, DRGainsExchg and CRGainsExchg are separate columns. As
                    ' with the stock gain columns, each is read and written on its own.
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' DRGainsExchg is returned exactly as stored. Its sign is whatever the loaded
                    ' data holds, because the getter applies no sign rule.
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting CRGainsExchg on a row never triggers a write to DRGainsExchg in this
                    ' class. Only a caller's own ColumnChanged handler could link them.
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter returns the same object on every call until the field is
                    ' reassigned. A caller can hold ValGainsColumn in a local variable for a loop
                    ' over many rows.
                    Return Me.columnValGains
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    ' CheckValReturnColumn.Ordinal gives this column's position in the table. That
                    ' position follows the order columns were added to Columns, not the order of
                    ' the fields above.
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter returns the column, not a value, so no range check applies to
                    ' Ratio. Zero, negative or DBNull values are whatever the rows hold.
                    Return Me.columnRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    ' PriceCurrColumn.AllowDBNull tells whether a row may leave this column empty.
                    ' Assigning DBNull.Value when AllowDBNull is False throws
                    ' NoNullAllowedException.
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' PurchaseYTM and ValueYTM are two columns, and neither is recalculated from
                    ' prices or dates by this class.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    ' A caller that needs both yield figures for a row reads each through its own
                    ' getter, for example row(t.PurchaseYTMColumn) and then row(t.ValueYTMColumn).
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' AccruedInterestColumn.DataType shows how values in this column are stored. The
            ''' getter adds no formatting or rounding of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    ' AccruedInterest, DRAccruedInt and CRAccruedInt are independent columns. A
                    ' change to one is not reflected in the others by anything in this class.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' On a row in the Deleted state, reading DRAccruedInt by the default version
                    ' throws DeletedRowInaccessibleException. Read deleted rows through
                    ' DataRowVersion.Original instead.
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    ' CRAccruedInt returns its own column. It shares nothing with DRAccruedInt
                    ' beyond the DataColumn type.
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    ' AmortAccreation, DRAmortAccre and CRAmortAccre are independent columns.
                    ' These names are used exactly as spelled, and any lookup by column name must
                    ' match them character for character.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' If the field was never assigned, this getter returns Nothing, and using
                    ' Nothing as a row indexer throws instead of yielding a value. Check the
                    ' result when the table came from the Friend constructor.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' CRAmortAccre can be read from any row of this table on its own, without
                    ' touching the other two amortisation columns.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Like every getter here, this one only reads a field and touches no rows. Calling it
            ''' inside a loop over thousands of rows costs no more than a field read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' Diminution, DRDiminution and CRDiminution are independent columns. Each
                    ' getter returns only its own DataColumn.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' DRDiminution is returned without change. Rows are not summed or netted
                    ' against CRDiminution anywhere in this class.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter can be called at any time after construction, including before
                    ' the table holds any row. It returns the same column either way.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' qBankAccNo is handed out as a live column. Setting its ColumnMapping through
                    ' this reference changes how the column is written as XML, for example as an
                    ' element, an attribute or hidden.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    ' qIntSector is returned as the column. The getter does not look up sector
                    ' values against any other table.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    ' qRank is returned as the column. To order rows by it, pass
                    ' qRankColumn.ColumnName to DataView.Sort; the getter itself sorts nothing.
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    ' Board is a plain column. The getter never looks at row contents, so an empty
                    ' table returns the same column object as a full one.
                    Return Me.columnBoard
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' CloseCycle is separate from StockCycle further down. Each has its own
                    ' getter, and this class keeps no link between their values.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    ' LCD, NCD, LCDAdj, NCDAdj, BndSecLCD and BndSecNCD are each separate columns.
                    ' Reading LCDColumn returns only the LCD column, never an adjusted or BndSec
                    ' counterpart.
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    ' NCD is returned as its column. Nothing in this class checks how NCD and LCD
                    ' relate within a row.
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    ' BndCalc_c is used exactly as named, underscore included. Code referring to
                    ' this column must write BndCalc_cColumn.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' ExFaceValue is distinct from UnitFaceValue. No conversion between the two is
                    ' done here.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    ' ExPreAcq, ExPreAcqSC and PreAcqSC are three separate columns. A caller that
                    ' needs more than one reads each through its own getter.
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
                    ' As far as this class goes, PreAcqSC differs from ExPreAcqSC only in its name
                    ' and field. Both getters return a DataColumn with no extra logic.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    ' TestValue is an ordinary column that this class handles no differently from
                    ' the others.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Nothing in this class fills KeyInDate or KeyInBy when a row is added or
                    ' changed. Callers that keep them current must set them.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' KeyInBy is returned as its column. Its values are whatever was loaded or
                    ' assigned, with no check here.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    ' The DataType of any column here can be changed through this reference only
                    ' while the table holds no rows. Once data is loaded, setting DataType throws
                    ' ArgumentException.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' ISINCode is returned as its column. The getter does not validate the format
                    ' of the codes stored in it.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    ' qAssetClass is returned as its column. Grouping rows by its values means
                    ' reading this column row by row.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    ' StockName and Description are text columns bounded only by their MaxLength.
                    ' MaxLength is -1 when no limit is set.
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    ' Description is returned as its column, without trimming or formatting of the
                    ' text it holds.
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting qIssuerCodeColumn.Caption through this reference changes the caption
                    ' that data-bound controls may show. The column's name and data stay the same.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
                Get
                    ' The column's DataType fixes the range of IssuedSize. A value that cannot
                    ' convert to that type throws ArgumentException when assigned to a row.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' qAssetAccType is returned without change, like the other q-prefixed columns.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' StockCurrency is stored per row, so one table can hold holdings in several
                    ' currencies. The getter neither groups nor filters by currency.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    ' qCountryID is returned as its column. Its values are not checked against any
                    ' list of countries here.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    ' Inactive is an ordinary column of the table. Rows are not filtered by it
                    ' anywhere in this class, so callers that need to skip inactive rows must test
                    ' it themselves.
                    Return Me.columnInactive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' StockCycle is returned on its own, separate from CloseCycle above.
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    ' LowCostMV is returned as its column. This class makes no comparison between
                    ' cost and market value.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' If the DataType of ListedFlag is Boolean and the column allows DBNull, a row
                    ' can hold neither True nor False. CBool(row(ListedFlagColumn)) then throws
                    ' for that row.
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' IslamicFlag needs the same null check as ListedFlag before it is converted
                    ' to a Boolean.
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecqRankColumn() As Global.System.Data.DataColumn
                Get
                    ' BndSecqRank is a separate column from qRank. Each has its own field and
                    ' getter.
                    Return Me.columnBndSecqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingAgencyColumn() As Global.System.Data.DataColumn
                Get
                    ' RatingAgency is returned as its column. Its values are not checked against
                    ' any list here.
                    Return Me.columnRatingAgency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SingleIssueColumn() As Global.System.Data.DataColumn
                Get
                    ' SingleIssue is returned as its column, with no logic beyond the field read.
                    Return Me.columnSingleIssue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Frequency is returned as a column only. Code that divides by a Frequency
                    ' value must guard against zero and DBNull itself, because nothing here does.
                    Return Me.columnFrequency
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
