Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Serializable(),  _
         XmlSchemaProvider("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' No constructor body here assigns these fields itself. Each Column property below
            ''' returns its field directly, with no lookup by name, so a property read before its
            ''' field is set gives Nothing.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' All of these fields are Private, so outside code reaches a column only through its
            ''' matching read-only property. With no setter, a caller cannot point a field at a
            ''' different DataColumn object.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            ''' <summary>
            ''' Each field holds a reference to a column object, not a cell value. The values live
            ''' in the table's rows, and a caller reads one by passing this column to a row's
            ''' indexer.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are three separate columns. Nothing
            ''' in this class orders them or checks one against another, so this class itself
            ''' accepts a row whose dates fall in any order.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            ''' <summary>
            ''' qFundCode and qStockCode are independent fields. This class declares no key,
            ''' relation or uniqueness rule over them, so it lets the same pair of values repeat
            ''' across rows.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            ''' <summary>
            ''' CostSC, CostFC and DevCostFC are three separate columns with no code in this class
            ''' linking them. Changing one in a row does not update the others, so code that edits
            ''' one must set the rest itself if they have to agree.
            ''' </summary>
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            ''' <summary>
            ''' BookValue and BookValue1Int are distinct columns despite the shared stem.
            ''' BookValueColumn and BookValue1IntColumn return different objects, and using one in
            ''' place of the other reads or writes the wrong cell with no error raised.
            ''' </summary>
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            ''' <summary>
            ''' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue each have a field
            ''' of their own. No code here copies one into another when a row changes.
            ''' </summary>
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            ''' <summary>
            ''' No code in this class computes ExchgRate from the SC and FC values around it, so a
            ''' row can carry a rate that does not match those values unless the writer keeps them
            ''' consistent.
            ''' </summary>
            Private columnExchgRate As DataColumn
            
            ''' <summary>
            ''' UnrealisedGainsStock, DRGainsStock and CRGainsStock form a group of three columns.
            ''' The exchange group below has the same shape. Nothing here ties the values within a
            ''' group together, so a row may hold any combination of them.
            ''' </summary>
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            ''' <summary>
            ''' TIncome and the four T-prefixed fields after it are separate from the similarly
            ''' named fields above. For example, TUnrealisedGainsStock is a different column from
            ''' UnrealisedGainsStock, with its own field and property.
            ''' </summary>
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            ''' <summary>
            ''' CheckValReturn is an ordinary column. No method in this class fills it or runs any
            ''' check to produce its value.
            ''' </summary>
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            ''' <summary>
            ''' PurchaseYTM, ValueYTM and AmortYTM further down are three unrelated fields as far as
            ''' this class goes. Each must be read through its own property.
            ''' </summary>
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            ''' <summary>
            ''' AccruedInterest with its DR and CR partners is one group. AccruedInterestSC and the
            ''' AccIntFx group of three further down are separate columns, so there are seven fields
            ''' in all whose names mention accrued interest.
            ''' </summary>
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            ''' <summary>
            ''' The same split holds for AmortAccreation: this group of three, AmortAccreationSC,
            ''' and the AmortAccreFX group further down are all distinct columns.
            ''' </summary>
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            ''' <summary>
            ''' Diminution and its DR and CR partners follow the same pattern of three columns as
            ''' the gains and accrual groups above.
            ''' </summary>
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            ''' <summary>
            ''' LCD and NCD are not the same columns as dtLCD and dtNCD further down. The names
            ''' differ only by the dt prefix, which the existing note about names ending in 1 does
            ''' not cover, so pick the property with care.
            ''' </summary>
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            ''' <summary>
            ''' ExFaceValue is a separate column from UnitFaceValue above. No code in this class
            ''' derives either one from the other.
            ''' </summary>
            Private columnExFaceValue As DataColumn
            
            ''' <summary>
            ''' ExPreAcq, ExPreAcqSC, PreAcqSC and PreAcqFC further down are four distinct fields
            ''' whose names share the PreAcq stem.
            ''' </summary>
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            ''' <summary>
            ''' Lowercase lead-ins such as va, i, f, mn and dt are part of the field names as they
            ''' stand, and of the property names too. For example, this field's getter is
            ''' vaHedgeTagKeyColumn.
            ''' </summary>
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            ''' <summary>
            ''' ValFlag here and ValMethod and ValMethod1 further down are independent columns.
            ''' </summary>
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy have counterparts KeyInDate1 and KeyInBy1 further down. The
            ''' table holds both pairs side by side in each row.
            ''' </summary>
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' qStockCode, qStockCode1 and qStockCode2 are three separate fields, as are the other
            ''' names ending in 1. Nothing here links or merges them, so code must use the exact
            ''' property for the column it wants.
            ''' </summary>
            Private columnqStockCode1 As DataColumn
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink sit next to qDerLink1 and qUTFLink further
            ''' down. Every one of them is its own column, with no relation declared between them in
            ''' this class.
            ''' </summary>
            Private columnqEqtLink As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnqCshLink As DataColumn
            
            Private columnqDerLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnComplianceAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnqProductType1 As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnqIntSector1 As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            ''' <summary>
            ''' Inactive is a column like any other. This class filters no rows on it, so rows
            ''' marked there still appear when the table is enumerated or counted.
            ''' </summary>
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            Private columnKeyInDate1 As DataColumn
            
            Private columnKeyInBy1 As DataColumn
            
            Private columnRebatableFlag As DataColumn
            
            Private columnRebateFeeRate As DataColumn
            
            Private columnIDSource As DataColumn
            
            Private columnqDerLink1 As DataColumn
            
            Private columnqStockCode2 As DataColumn
            
            Private columnqDerType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnExchange As DataColumn
            
            Private columnMaturityDate1 As DataColumn
            
            Private columnfPriceMultiple1 As DataColumn
            
            Private columniContractMultiple As DataColumn
            
            Private columnmnSpotMthDep As DataColumn
            
            Private columnmnBackMthDep As DataColumn
            
            Private columnmnSpreadDep As DataColumn
            
            Private columnmnClearingFee As DataColumn
            
            Private columniMaxContractLimit As DataColumn
            
            ''' <summary>
            ''' The underscore in vaOptType_PutCall and vaOptType_AE is part of each name, so the
            ''' two are separate fields and not parts of one value.
            ''' </summary>
            Private columnvaOptType_PutCall As DataColumn
            
            Private columnvaOptType_AE As DataColumn
            
            Private columnfStrikePrice As DataColumn
            
            Private columnvaLinkedAsset As DataColumn
            
            Private columnfIntRate As DataColumn
            
            Private columndtLCD As DataColumn
            
            Private columndtNCD As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnvaFloatIndex As DataColumn
            
            Private columniFrecuency As DataColumn
            
            Private columnBasis As DataColumn
            
            Private columnqFloatCurrency As DataColumn
            
            Private columniCalcMethod As DataColumn
            
            ''' <summary>
            ''' qCurrencyPair, qCurrencyCode, qFloatCurrency, StockCurrency and PriceCurr each hold
            ''' their own currency-related value. No code here checks that they agree within a row.
            ''' </summary>
            Private columnqCurrencyPair As DataColumn
            
            Private columnAmortYTM As DataColumn
            
            Private columnAccruedInterestSC As DataColumn
            
            Private columnAccIntFx As DataColumn
            
            Private columnDrAccIntFx As DataColumn
            
            Private columnCrAccIntFx As DataColumn
            
            Private columnAmortAccreationSC As DataColumn
            
            Private columnAmortAccreFX As DataColumn
            
            Private columnDrAmortAccreFX As DataColumn
            
            Private columnCrAmortAccreFX As DataColumn
            
            Private columnECLTest As DataColumn
            
            Private columnValMethod As DataColumn
            
            Private columnWTHTax As DataColumn
            
            Private columnDrWTHTax As DataColumn
            
            Private columnCrWTHTax As DataColumn
            
            Private columnCshMstAccruedValuation As DataColumn
            
            Private columnPreAcqFC As DataColumn
            
            Private columnGLPrefix As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnqUTFLink As DataColumn
            
            ''' <summary>
            ''' ValMethod1 is the last field. Adding a column means adding a field like these and a
            ''' getter like those below. A field without a getter can be reached only from inside
            ''' the class.
            ''' </summary>
            Private columnValMethod1 As DataColumn
            
            ''' <summary>
            ''' DebuggerNonUserCode on this constructor, as on each member below, makes the debugger
            ''' step over it and, with Just My Code on, not stop inside it, so a breakpoint set by a
            ''' caller on New lands back in the caller's code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Visual Basic requires the base constructor call to be the first statement. It
                ' yields an empty table with no name and no columns, which the lines after it then
                ' fill in.
                MyBase.New
                ' This fixed name is the one a DataSet uses to find the table when the public
                ' constructor is used, so renaming it changes every lookup by name. It is set
                ' before BeginInit and InitClass, so the table already has its final name while
                ' its columns are built.
                Me.TableName = "pvLorvoVexPositionMstHstGetDerHoldingSelect"
                ' DataTable defers some schema work, such as finishing constraints, between
                ' BeginInit and EndInit. InitClass has to stay between them so that work runs
                ' once, after the columns are in place. Moving EndInit before InitClass would
                ' finish initialization with no columns present.
                Me.BeginInit
                ' There is no Try or Finally around this call. If InitClass throws, EndInit never
                ' runs and the exception leaves New, so the caller gets no table object at all
                ' rather than a half-built one.
                Me.InitClass
                ' DataTable raises its Initialized event from EndInit. No handler can be attached
                ' before the constructor returns, so nothing outside the class observes that event
                ' for this call.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This constructor copies only table-level settings from table. It copies no columns,
            ''' rows or constraints and calls neither InitClass nor InitVars, so the column fields
            ''' are still unset when it returns. table.DataSet must not be Nothing, because the
            ''' comparisons below read it without a check and would throw NullReferenceException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' The base call builds an empty, unnamed table. The new object and table share no
                ' rows or columns afterwards, so later edits to the rows or schema of either one
                ' do not show up in the other.
                MyBase.New
                ' The copy takes the source's TableName. Adding both tables to one DataSet in the
                ' same namespace would therefore clash on the name.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when table differs from its
                ' DataSet. A DataTable that has not had one of these set explicitly takes the
                ' value from the DataSet it joins. Copying a matching value anyway would pin it
                ' and stop the new table following a different DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive governs string comparison in this table's Select, sorting and
                    ' unique constraints. With it True, "ABC" and "abc" are different values in a
                    ' unique column. With it False they collide, so copying the flag keeps the new
                    ' table's duplicate checks matching the source.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by name through ToString, so two distinct CultureInfo
                ' objects both named "en-US" count as equal and Locale is not copied. A table at
                ' "fr-FR" inside a DataSet at "en-US" gets "fr-FR" set explicitly on the new
                ' table.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale drives culture-aware comparison and sorting of text in the table.
                    ' Copying it keeps the new table ordering and matching strings the same way
                    ' the source does, rather than by the culture of the DataSet it later joins.
                    Me.Locale = table.Locale
                End If
                ' Unlike the Locale check above, this one compares the two strings directly, with
                ' no ToString step.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Namespace is the XML namespace used for this table's element by WriteXml and
                    ' ReadXml. Carrying it over keeps the XML written from the new table in the
                    ' same namespace as the source's.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds,
                ' unlike the three settings above.
                Me.Prefix = table.Prefix
                ' MinimumCapacity is only a hint for how many rows to make room for up front. It
                ' neither caps nor fixes the row count, so the new table still grows past it as
                ' rows are added.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This is the deserialization constructor. Unlike the public constructor, it does not
            ''' call InitClass. InitVars runs only after MyBase.New(info, context) has restored the
            ''' table from info, so it sees the restored table rather than an empty one. Swapping
            ''' the two lines would run InitVars before any restored data exists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The constructor is Protected, so ordinary outside code cannot call it. The
                ' serialization runtime finds it by its SerializationInfo and StreamingContext
                ' signature and calls it through reflection when it rebuilds a table of this type
                ' from serialized data.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every Column property in this class returns its backing field as it stands. Callers
            ''' get the same DataColumn instance on each call, and Nothing if the field was never
            ''' set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Each getter carries the same two attributes as the constructors. Stepping into
            ''' HistoryDateColumn from caller code returns straight to the caller rather than
            ''' stopping on the Return.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As DataColumn
                Get
                    ' Passing this column to a row's indexer gives the value as Object. In a file
                    ' with Option Strict Off, as here, a caller can assign it straight to a Date,
                    ' and a DBNull cell then raises InvalidCastException at run time.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    ' A lookup through this reference skips the name search that indexing Columns
                    ' by a string performs. It also keeps working if the column's ColumnName is
                    ' changed later, because it is the same object.
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' Calling IsNull on a row with this column tells whether the cell holds
                    ' DBNull. That lets a caller test the cell before converting its value, which
                    ' avoids the cast failure described above.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    ' Removing this column from the table's Columns does not clear the field. The
                    ' getter then returns a column whose Table is Nothing, and using it with a row
                    ' of this table fails.
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' DataView filter and sort strings need the column's name, not this object.
                    ' qFundCodeColumn.ColumnName supplies that name and stays correct if the name
                    ' changes, whereas a literal name in the string would not.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' The getter is read-only but returns the live object. Settings changed on it,
                    ' such as ReadOnly or AllowDBNull, therefore apply to the table and are seen
                    ' by every other holder of the reference.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    ' Clearing the table's rows leaves this column and its field untouched,
                    ' because Clear removes rows and not schema. The reference stays usable for
                    ' rows added afterwards.
                    Return Me.columnCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    ' A DataColumn belongs to at most one table. Adding the object returned here
                    ' to another table's Columns raises ArgumentException, so build a new
                    ' DataColumn with the same settings instead.
                    Return Me.columnStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As DataColumn
                Get
                    ' Compute and Expression strings also name columns as text. A string built
                    ' from ExchgRateColumn.ColumnName survives a rename, while a hard-coded name
                    ' in such a string does not.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TIncomeColumn() As DataColumn
                Get
                    ' Like every getter here, this one does no work beyond returning the field, so
                    ' calling it in a tight loop over rows costs no more than reading the field
                    ' directly.
                    Return Me.columnTIncome
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGain
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TRealisedGainFXColumn() As DataColumn
                Get
                    Return Me.columnTRealisedGainFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TUnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnTUnrealisedGainsExchg
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    ' Reading this column from a row in the Deleted state raises an error unless
                    ' the caller asks for the Original version of the value through the row
                    ' indexer's version argument.
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' Setting a value through this column on a row that belongs to the table
                    ' raises the table's ColumnChanging and ColumnChanged events. Handlers can see
                    ' which column changed by comparing against this reference.
                    Return Me.columnBoard
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' LCDColumn returns columnLCD, not columndtLCD. The two getters differ only by
                    ' the dt prefix in their names.
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' A row's GetColumnError and SetColumnError take this column too, so an error
                    ' text can be attached to the TestValue cell of a single row without affecting
                    ' other cells in that row.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' Comparing the reference returned here with a column passed to an event
                    ' handler, using Is, identifies this column without comparing names.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    ' ValFlagColumn is the last getter. Each getter above pairs with one field by
                    ' name, so renaming a field means renaming its getter's Return line as well.
                    Return Me.columnValFlag
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
