Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel

Imports System.ComponentModel

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    <Serializable(),  _
     Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
        
        ''' <summary>
        ''' The class is marked with XmlSchemaProviderAttribute("GetTypedTableSchema"), so
        ''' XmlSerializer calls a shared method of exactly that name to obtain the schema. Renaming
        ''' that method without updating the attribute breaks XML serialization of the table. Each
        ''' field below holds one DataColumn of the table.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        ''' <summary>
        ''' Like each column field here, this one holds only a reference to a DataColumn object and
        ''' is Nothing until assigned. The table's Columns collection decides whether the column
        ''' really belongs to the table, so pointing this field at another object would make
        ''' HistoryDateColumn disagree with the table.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        ''' <summary>
        ''' qMasterID and qMasterFlag are distinct columns, yet both fields and both properties have
        ''' the type DataColumn. The compiler therefore cannot flag code that passes one where the
        ''' other was meant.
        ''' </summary>
        Private columnqMasterID As DataColumn
        
        ''' <summary>
        ''' qProductType1 further down is its own column. A row can hold different values in the
        ''' two, so code that reads product type must pick one of them on purpose.
        ''' </summary>
        Private columnqProductType As DataColumn
        
        ''' <summary>
        ''' The order in which these fields are declared has no effect at run time. A column's
        ''' Ordinal follows the order in which it was added to DataTable.Columns, not its place in
        ''' this list.
        ''' </summary>
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        ''' <summary>
        ''' MaturityDate1 and this field refer to separate columns, and each has its own cell in
        ''' every row.
        ''' </summary>
        Private columnMaturityDate As DataColumn
        
        ''' <summary>
        ''' The field's type is only DataColumn, so the stored data type of qFundCode is not fixed
        ''' here; it is whatever the column object's DataType says.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        ''' <summary>
        ''' qStockCode, qStockCode1 and qStockCode2 are three separate columns of this one table,
        ''' and each is reached only through its own field.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        ''' <summary>
        ''' CostSC and CostFC are two separate columns. The letters after Cost are the only thing
        ''' that tells their properties apart, so code that uses the wrong one still compiles.
        ''' </summary>
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnDevCostFC As DataColumn
        
        Private columnStatus As DataColumn
        
        ''' <summary>
        ''' BookValue1Int ends in Int, not in a trailing 1, so it is not one of the suffixed partner
        ''' fields. It is simply a column separate from BookValue.
        ''' </summary>
        Private columnBookValue As DataColumn
        
        Private columnBookValue1Int As DataColumn
        
        ''' <summary>
        ''' MarketValueSC, MarketValueFC and RefMarketValueFC are three separate columns, and
        ''' LastMarketValue after them is a fourth.
        ''' </summary>
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnRefMarketValueFC As DataColumn
        
        Private columnLastMarketValue As DataColumn
        
        Private columnExchgRate As DataColumn
        
        ''' <summary>
        ''' UnrealisedGainsStock is followed by DRGainsStock and CRGainsStock, and the Exchg set
        ''' repeats the same three-column shape. Each of the six is its own DataColumn with its own
        ''' cell per row.
        ''' </summary>
        Private columnUnrealisedGainsStock As DataColumn
        
        Private columnDRGainsStock As DataColumn
        
        Private columnCRGainsStock As DataColumn
        
        Private columnUnrealisedGainsExchg As DataColumn
        
        Private columnDRGainsExchg As DataColumn
        
        Private columnCRGainsExchg As DataColumn
        
        ''' <summary>
        ''' The T-prefixed fields from here to TUnrealisedGainsExchg are separate from the
        ''' unprefixed gains columns above. For example, TUnrealisedGainsStock and
        ''' UnrealisedGainsStock are different columns.
        ''' </summary>
        Private columnTIncome As DataColumn
        
        Private columnTRealisedGain As DataColumn
        
        Private columnTRealisedGainFX As DataColumn
        
        Private columnTUnrealisedGainsStock As DataColumn
        
        Private columnTUnrealisedGainsExchg As DataColumn
        
        Private columnValGains As DataColumn
        
        Private columnCheckValReturn As DataColumn
        
        Private columnRatio As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnValueYTM As DataColumn
        
        ''' <summary>
        ''' AccruedInterest has DR and CR partners right below it. AccruedInterestSC, AccIntFx,
        ''' DrAccIntFx and CrAccIntFx appear later as further separate columns. The mixed capitals
        ''' DR and Dr are part of each name and must be written as they stand.
        ''' </summary>
        Private columnAccruedInterest As DataColumn
        
        Private columnDRAccruedInt As DataColumn
        
        Private columnCRAccruedInt As DataColumn
        
        Private columnAmortAccreation As DataColumn
        
        Private columnDRAmortAccre As DataColumn
        
        Private columnCRAmortAccre As DataColumn
        
        ''' <summary>
        ''' Diminution, DRDiminution and CRDiminution repeat the three-column pattern used for
        ''' AccruedInterest and AmortAccreation.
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
        ''' LCD and NCD are separate from dtLCD and dtNCD, which are declared later, so the two
        ''' pairs make four distinct columns.
        ''' </summary>
        Private columnLCD As DataColumn
        
        Private columnNCD As DataColumn
        
        Private columnBndCalc_c As DataColumn
        
        Private columnExFaceValue As DataColumn
        
        Private columnExPreAcq As DataColumn
        
        Private columnExPreAcqSC As DataColumn
        
        Private columnPreAcqSC As DataColumn
        
        Private columnTestValue As DataColumn
        
        Private columnvaHedgeTagKey As DataColumn
        
        Private columniMultiEvtFlag As DataColumn
        
        ''' <summary>
        ''' fPriceMultiple and fPriceMultiple1 are two columns, and the property for this field
        ''' returns only the unsuffixed one.
        ''' </summary>
        Private columnfPriceMultiple As DataColumn
        
        Private columnfRefPrice As DataColumn
        
        Private columniDelta As DataColumn
        
        Private columnValFlag As DataColumn
        
        Private columnDuration As DataColumn
        
        Private columnMaturityProfit As DataColumn
        
        Private columnqInvType As DataColumn
        
        Private columnBCC As DataColumn
        
        ''' <summary>
        ''' KeyInDate and KeyInBy pair with KeyInDate1 and KeyInBy1 further down, and the four are
        ''' independent columns.
        ''' </summary>
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' Fields ending in 1 or 2, such as qStockCode1, qStockCode2, qProductType1, KeyInDate1,
        ''' KeyInBy1, qIntSector1, MaturityDate1, fPriceMultiple1, qDerLink1 and ValMethod1, each
        ''' hold their own DataColumn, separate from the field without the suffix. Merging or
        ''' renaming them changes which column a caller reads.
        ''' </summary>
        Private columnqStockCode1 As DataColumn
        
        ''' <summary>
        ''' qEqtLink, qBndLink, qCshLink and qDerLink are four adjacent, separate columns, and
        ''' qDerLink1 later is a fifth.
        ''' </summary>
        Private columnqEqtLink As DataColumn
        
        Private columnqBndLink As DataColumn
        
        Private columnqCshLink As DataColumn
        
        Private columnqDerLink As DataColumn
        
        Private columnISINCode As DataColumn
        
        ''' <summary>
        ''' qAssetClass and ComplianceAssetClass just below it are separate columns, and they can
        ''' hold different values in the same row.
        ''' </summary>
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
        
        ''' <summary>
        ''' StockCurrency, qCurrencyCode, qFloatCurrency and qCurrencyPair are spread through this
        ''' list and are four separate columns.
        ''' </summary>
        Private columnStockCurrency As DataColumn
        
        Private columnqCountryID As DataColumn
        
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
        
        ''' <summary>
        ''' mnSpotMthDep, mnBackMthDep, mnSpreadDep and mnClearingFee share the mn prefix but are
        ''' four separate columns.
        ''' </summary>
        Private columnmnSpotMthDep As DataColumn
        
        Private columnmnBackMthDep As DataColumn
        
        Private columnmnSpreadDep As DataColumn
        
        Private columnmnClearingFee As DataColumn
        
        Private columniMaxContractLimit As DataColumn
        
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
        
        Private columnqCurrencyPair As DataColumn
        
        Private columnAmortYTM As DataColumn
        
        Private columnAccruedInterestSC As DataColumn
        
        Private columnAccIntFx As DataColumn
        
        Private columnDrAccIntFx As DataColumn
        
        Private columnCrAccIntFx As DataColumn
        
        ''' <summary>
        ''' AmortAccreationSC, AmortAccreFX, DrAmortAccreFX and CrAmortAccreFX are separate from
        ''' AmortAccreation and its DR and CR columns above.
        ''' </summary>
        Private columnAmortAccreationSC As DataColumn
        
        Private columnAmortAccreFX As DataColumn
        
        Private columnDrAmortAccreFX As DataColumn
        
        Private columnCrAmortAccreFX As DataColumn
        
        Private columnECLTest As DataColumn
        
        Private columnValMethod As DataColumn
        
        ''' <summary>
        ''' WTHTax, DrWTHTax and CrWTHTax form another group of three separate columns.
        ''' </summary>
        Private columnWTHTax As DataColumn
        
        Private columnDrWTHTax As DataColumn
        
        Private columnCrWTHTax As DataColumn
        
        Private columnCshMstAccruedValuation As DataColumn
        
        ''' <summary>
        ''' PreAcqFC is a column distinct from PreAcqSC and ExPreAcqSC.
        ''' </summary>
        Private columnPreAcqFC As DataColumn
        
        Private columnGLPrefix As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqUTFLink As DataColumn
        
        Private columnValMethod1 As DataColumn
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these members when Just My
        ''' Code is on. GeneratedCodeAttribute marks them as produced by TypedDataSetGenerator,
        ''' which tools use to treat them as generated.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The parameterless constructor always names the table the same way. The copying
            ' constructor below instead takes the name from its source table.
            MyBase.New
            ' DataSet.Tables finds tables by this name, and the same string identifies the table
            ' when the DataSet is read or written as XML. Changing it breaks lookups and loads
            ' that use the old name.
            Me.TableName = "pvLorvoVexPositionMstHstGetDerHoldingSelect"
            ' BeginInit must be paired with the EndInit below; a table left between the two does
            ' not finish its deferred setup.
            Me.BeginInit
            ' InitClass runs between BeginInit and EndInit so the table treats the whole setup as
            ' one initialization. DataTable defers some work, such as evaluating column
            ' expressions, until EndInit, so calling InitClass after EndInit changes when that
            ' work happens.
            Me.InitClass
            ' EndInit is not inside any Try/Finally. If InitClass throws, EndInit is skipped and
            ' the exception leaves the constructor, so the caller gets no table object at all.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Friend access limits this constructor to callers in the same assembly. It yields a new
        ''' table of this type whose table-level settings match an existing DataTable. The source
        ''' must not be Nothing, since table.TableName is read before anything else. This
        ''' constructor itself assigns none of the column fields.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' table and table.DataSet must both be set. The checks below read table.DataSet
            ' directly, so a table with no DataSet throws NullReferenceException before any
            ' property is copied.
            MyBase.New
            ' Only table-level settings are copied here: name, case sensitivity, locale,
            ' namespace, prefix and minimum capacity. Columns, rows and constraints of the source
            ' table are not copied by this constructor.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table's value
            ' differs from its DataSet's. A DataTable that never sets these itself takes them from
            ' the DataSet it joins, so copying an equal value would make that inherited value
            ' fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: a source table with CaseSensitive True inside a DataSet with
                ' CaseSensitive False has True copied. This table then treats "ABC" and "abc" as
                ' different in Select filters, sorting and unique constraints. If both values are
                ' False, nothing is copied and this table follows whichever DataSet it joins.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, not by object identity. Two separate
            ' CultureInfo objects named "en-US" count as equal and nothing is copied. A table on
            ' "en-US" in a DataSet on "en-GB" gets "en-US".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Locale sets the culture used for string comparison and sorting in the table.
                ' Copying it keeps those results the same as in the source table.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' Namespace is used when the table is written to or read from XML. A differing
                ' value is copied so that this table's XML elements keep the source table's
                ' namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because only the three
            ' settings above are compared against the DataSet first.
            Me.Prefix = table.Prefix
            ' MinimumCapacity reserves room for that many rows up front, so copying it gives this
            ' table the same starting allocation. Prefix, set just above, is the XML prefix that
            ' goes with Namespace.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This constructor is the one the &lt;Serializable()&gt; attribute on the class relies on
        ''' for deserialization. Removing it or changing its parameter list breaks deserializing
        ''' instances of this table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from the serialized data in info. InitClass
            ' is not called on this path; only InitVars follows, and it must run after MyBase.New
            ' because the restored table does not exist before that call returns.
            MyBase.New(info, context)
            ' No column field is assigned directly in this constructor. Any non-Nothing value the
            ' ...Column properties return on a deserialized table therefore comes from work done
            ' inside InitVars.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the stored DataColumn field as it stands. Until that
        ''' field has been assigned, the property returns Nothing. The returned column can be passed
        ''' to the DataRow indexer, which avoids looking the column up by name.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                ' The property has no setter, so callers cannot swap the column the table uses
                ' through it. They still receive the live DataColumn object, and changing its
                ' settings, such as ReadOnly or AllowDBNull, changes the table itself.
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                ' row(HistoryDateColumn) returns Object. Because Option Strict Off is set at the
                ' top of this file, assigning that value to a typed variable compiles and converts
                ' at run time. It throws InvalidCastException when the cell holds DBNull.
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                ' Calling row.IsNull(qMasterIDColumn) tests the cell for DBNull before any
                ' conversion. Doing that check first avoids the cast failure that a null cell
                ' would cause.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                ' This returns the unsuffixed qProductType column. The qProductType1 field holds a
                ' different object, so comparing the two with Is gives False.
                Return Me.columnqProductType
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                ' Passing this column with DataRowVersion.Original to the row indexer reads the
                ' value as of the last AcceptChanges. A row that was added and not yet accepted
                ' has no Original version, so that read throws VersionNotFoundException.
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                ' The returned column's Table property points back at the table that holds it, and
                ' its Ordinal gives its index in that table's Columns collection.
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                ' Every call returns the same stored object. Keeping the result in a local
                ' variable is therefore equivalent to calling the property each time, as long as
                ' the field is not reassigned.
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' In a ColumnChanging or ColumnChanged handler, the test e.Column Is
                ' qFundCodeColumn tells which column is changing without comparing names as
                ' strings.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' DataTable.Select and DataView.RowFilter take string expressions that name
                ' columns. This property cannot be used there; only the column's ColumnName
                ' counts.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                ' A DataColumn belongs to one table. Passing ParcelIDColumn to the indexer of a
                ' row from another table throws ArgumentException, even if that table has a column
                ' with the same name.
                Return Me.columnParcelID
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                ' row.SetColumnError(UnitFaceValueColumn, text) attaches an error message to one
                ' cell, and row.GetColumnError with the same column reads it back.
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                ' Writing through row(CostSCColumn) = value raises the table's ColumnChanging and
                ' ColumnChanged events for this column. It also marks an Unchanged row as
                ' Modified.
                Return Me.columnCostSC
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                ' CostFCColumn and CostSCColumn differ by one letter in the name, yet they return
                ' two distinct column objects.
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
                ' DataRelation and UniqueConstraint constructors accept DataColumn objects, so
                ' this property can be passed directly when building a relation or constraint on
                ' the Status column.
                Return Me.columnStatus
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookValueColumn() As DataColumn
            Get
                ' If the column is removed from the table's Columns collection, this field still
                ' returns it. Its Table property is then Nothing, and rows of this table reject
                ' it.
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
                ' A DataTable's PrimaryKey is an array of DataColumn, and the objects returned by
                ' these properties are the ones to place in such an array.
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
                ' Setting DataColumn.Expression on the returned column makes its cells computed.
                ' Writes through the row indexer then fail, because expression columns are
                ' read-only.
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
                ' Reading row(ExchgRateColumn) on a row whose RowState is Deleted throws
                ' DeletedRowInaccessibleException, unless DataRowVersion.Original is passed as
                ' well.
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
                ' DRGainsStockColumn and CRGainsStockColumn sit next to each other but return
                ' separate objects, so swapping the two in calling code still compiles.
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
                ' A row created by NewRow and not yet added to the table can already be written
                ' through this column, because the row carries the table's schema from the start.
                Return Me.columnCRGainsExchg
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIncomeColumn() As DataColumn
            Get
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
                ' This returns the T-prefixed column, not the one from UnrealisedGainsStockColumn,
                ' and every row has a cell for both.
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
                ' DataRow.IsNull also has an overload that takes a column and a DataRowVersion.
                ' With this property, it checks a cell's Original value for DBNull.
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
                ' The returned column's DefaultValue is what a row from NewRow holds in this cell
                ' until something is written to it.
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
                ' table.Columns.IndexOf(PurchaseYTMColumn) returns -1 once the column has been
                ' removed. That call checks whether the stored reference is still part of the
                ' table.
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
                ' This returns the AccruedInterest column without the SC ending. AccruedInterestSC
                ' and AccIntFx are separate fields holding their own objects.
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
                ' If MaxLength is set on the returned column and the column stores strings,
                ' writing a longer string throws ArgumentException.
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
                ' If AllowDBNull is set to False on the returned column, writing DBNull to its
                ' cell throws NoNullAllowedException.
                Return Me.columnqRank
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As DataColumn
            Get
                ' Setting Unique to True on the returned column adds a UniqueConstraint. While
                ' constraints are enforced, two rows with the same value then throw
                ' ConstraintException.
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                ' LCDColumn and NCDColumn return the columns without the dt prefix; dtLCD and
                ' dtNCD are separate fields.
                Return Me.columnNCD
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As DataColumn
            Get
                ' Each property name is its field name without the leading word column, with
                ' Column added at the end. Here the underscore and trailing c are kept as they
                ' stand.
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
                ' ExPreAcqSCColumn and PreAcqSCColumn differ only by the Ex prefix, and each
                ' returns its own column.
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
                Return Me.columnTestValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
            Get
                ' ColumnMapping on the returned column decides how the column is written to XML:
                ' as an element, an attribute, simple content or hidden.
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
            Get
                ' Caption on the returned column defaults to ColumnName. Changing the Caption
                ' leaves lookups by name unaffected.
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
                ' Between row.BeginEdit and row.EndEdit, writes through this column go to the
                ' Proposed version, and row.CancelEdit discards them.
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As DataColumn
            Get
                ' For a Modified row, row.RejectChanges restores every cell, this column's
                ' included, to its Original value. The column reference itself is unaffected.
                Return Me.columniDelta
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValFlagColumn() As DataColumn
            Get
                ' ValFlag is a different column from ValMethod and ValMethod1, which are declared
                ' among the fields above.
                Return Me.columnValFlag
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
