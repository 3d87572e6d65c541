Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Table of bond holding rows built on TypedTableBase, so it enumerates directly as
            ''' pvLorvoVexPositionMstHstGetBNDHoldingRow and LINQ queries over it need no Cast. The
            ''' XmlSchemaProvider attribute makes XmlSerializer call a static method named
            ''' GetTypedTableSchema to get this type's schema, so that method's name and the
            ''' attribute string must change together. Each column is held in a private field and
            ''' reached from outside only through a read-only property, so callers cannot swap a
            ''' column object out.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The order of these declarations does not set column order in the table; a column's
            ''' ordinal follows the order in which it is added to the Columns collection.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' No constructor sets this field in its own body. The public and deserializing
            ''' constructors make only the InitClass and InitVars calls beyond their own statements,
            ''' and the Friend constructor calls neither, so on that path the field keeps its
            ''' initial Nothing.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Reassigning this field would not add the new object to Columns or take the old one
            ''' out, so the property and the table's Columns collection would then point at
            ''' different columns.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate, HistoryDate, KeyInDate and CallableDate are separate
            ''' fields. Nothing in this class relates one of these dates to another or checks their
            ''' order, so a row may hold a PurchaseDate later than its MarketValueDate.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDate, BndSecMaturityDate and MaturityDate4NCD are three separate columns,
            ''' each with its own field and property; reading one does not give the value of
            ''' another.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' No primary key, unique constraint or relation over qFundCode or qStockCode is
            ''' declared here, so two rows may carry the same pair of values unless such a
            ''' constraint is added to the table.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnitFaceValue and ExFaceValue are distinct columns, and the code here derives
            ''' neither one from the other.
            ''' </summary>
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CostSC, CostFC and DevCostFC each have their own field. No code here converts
            ''' between the SC and FC columns, so writing one leaves the other two as they were.
            ''' </summary>
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Status holds whatever each row stores in it. No check in this class limits it to a
            ''' fixed set of values.
            ''' </summary>
            Private columnStatus As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BookValue and BookValue1Int are two columns with separate fields. The second is not
            ''' filled from the first by anything shown here.
            ''' </summary>
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are distinct
            ''' columns, so a change to one leaves the others untouched.
            ''' </summary>
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The stock group and the exchange group each have an unrealised field, a DR field and
            ''' a CR field, six in all. Nothing here checks that DR and CR balance or that they add
            ''' up to the unrealised value.
            ''' </summary>
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValGains and CheckValReturn have fields of their own. The code here reads neither of
            ''' them from the gains columns above.
            ''' </summary>
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Ratio is only a column reference. No division takes place in this class, so there is
            ''' no zero-divisor case to handle here.
            ''' </summary>
            Private columnRatio As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PriceCurr and StockCurrency are separate columns, and nothing here checks that the
            ''' two agree within a row.
            ''' </summary>
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are independent columns. The code here computes neither,
            ''' and neither is copied from the other.
            ''' </summary>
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
            ''' qBankAccNo is a plain column reference. This class neither masks nor validates the
            ''' values stored in it.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qRank and BndSecqRank are separate columns with the same suffix; each property
            ''' returns only its own column.
            ''' </summary>
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CloseCycle and StockCycle are two separate columns even though their names share a
            ''' word. Updating one has no effect on the other.
            ''' </summary>
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' LCD, LCDAdj and BndSecLCD are separate columns, and so are NCD, NCDAdj and
            ''' BndSecNCD.
            ''' </summary>
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExPreAcq, ExPreAcqSC and PreAcqSC are three separate fields. The SC variants are not
            ''' derived from ExPreAcq here, so all three must be written independently.
            ''' </summary>
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are ordinary columns. No code here stamps them when a row is
            ''' added or changed, so any value they hold comes from whoever fills the row.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            Private columnISINCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qAssetClass and qAssetAccType are distinct columns despite their shared prefix, and
            ''' each has its own property.
            ''' </summary>
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockName and Description are separate columns. Neither is built from the other
            ''' here, so a row can hold a value in one and DBNull in the other.
            ''' </summary>
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qIssuerCode and IssuedSize are separate fields. No lookup against any list of
            ''' issuers takes place in this class.
            ''' </summary>
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnqCountryID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Rows stay in the table whatever value they hold in Inactive. Nothing here hides or
            ''' skips them when the table is enumerated or queried, so any filtering on this column
            ''' is left to the caller.
            ''' </summary>
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnStockCycle As Global.System.Data.DataColumn
            
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ListedFlag, IslamicFlag, SecuredFlag and ForeignStock are independent columns. The
            ''' code here sets no rule linking one flag to another.
            ''' </summary>
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            Private columnBndSecqRank As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RatingAgency, CreditScore and BndSecqRank have separate fields. No mapping from one
            ''' of them to another is kept in this class.
            ''' </summary>
            Private columnRatingAgency As Global.System.Data.DataColumn
            
            Private columnSingleIssue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Frequency, Coupon and PayCoupon each have their own field. Nothing here computes a
            ''' payment from Coupon and Frequency, so PayCoupon is not kept in step with them.
            ''' </summary>
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnCoupon As Global.System.Data.DataColumn
            
            Private columnBndSecMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExcelBasis and HolBasis are stored as separate columns. This class applies neither
            ''' of them to any date arithmetic.
            ''' </summary>
            Private columnExcelBasis As Global.System.Data.DataColumn
            
            Private columnHolBasis As Global.System.Data.DataColumn
            
            Private columnSpread As Global.System.Data.DataColumn
            
            Private columnLCDAdj As Global.System.Data.DataColumn
            
            Private columnNCDAdj As Global.System.Data.DataColumn
            
            Private columnBndSecLCD As Global.System.Data.DataColumn
            
            Private columnBndSecNCD As Global.System.Data.DataColumn
            
            Private columnMaturityDate4NCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBondType and BndTypeDesc are separate columns. The description is not looked up
            ''' from the type here, so a single row can hold a pair that disagrees.
            ''' </summary>
            Private columnqBondType As Global.System.Data.DataColumn
            
            Private columnSpecialValuation As Global.System.Data.DataColumn
            
            Private columnCreditScore As Global.System.Data.DataColumn
            
            Private columnBndCustodian As Global.System.Data.DataColumn
            
            Private columnSecuredFlag As Global.System.Data.DataColumn
            
            Private columnForeignStock As Global.System.Data.DataColumn
            
            Private columnCallableDate As Global.System.Data.DataColumn
            
            Private columnBndTypeDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Class is a reserved word in Visual Basic, and the shared "column" prefix keeps the
            ''' field name columnClass a legal identifier without brackets. The same holds for Term
            ''' beside it.
            ''' </summary>
            Private columnTerm As Global.System.Data.DataColumn
            
            Private columnClass As Global.System.Data.DataColumn
            
            Private columnPayCoupon As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table under its fixed name. InitClass runs between BeginInit and
            ''' EndInit, so the table treats its column setup as one initialization. DataTable
            ''' defers some settings while it is initializing and applies them at EndInit, so
            ''' EndInit must stay after InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TypedTableBase's parameterless constructor produces an empty table with no
                ' columns and no rows, and the statements after it build on that.
                MyBase.New
                ' TableName is also the element name when the table is written to or read from
                ' XML. Rows arriving as XML load into this table only if the names match exactly,
                ' so this string cannot be changed on one side alone.
                Me.TableName = "pvLorvoVexPositionMstHstGetBNDHolding"
                ' DataTable implements ISupportInitialize through BeginInit and EndInit. Each
                ' BeginInit needs its matching EndInit, otherwise the table stays in its
                ' initializing state.
                Me.BeginInit
                ' InitClass runs after TableName has been set, so anything it does that reads
                ' TableName already sees the final name.
                Me.InitClass
                ' Only after EndInit does the constructor return, so no caller ever gets this
                ' table while it is still initializing.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Takes table-level settings from an existing table. The source's columns, rows and
            ''' constraints are neither read nor carried over. The table argument must be non-null
            ''' and must belong to a DataSet, because table.DataSet is read without a check and a
            ''' detached table throws NullReferenceException at the first comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Starts this instance as an empty table. The table argument is only read; it is
                ' neither changed nor attached to the new instance.
                MyBase.New
                ' Uses the source's name instead of the fixed name the public constructor sets, so
                ' an instance made here can have a different TableName.
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source overrides its DataSet's value. A
                ' DataTable that never had it set follows the CaseSensitive of the DataSet it is
                ' in. Copying it every time would pin the value and stop it tracking later changes
                ' to the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' For example, a source with CaseSensitive True in a DataSet set to False
                    ' passes True to this table. A source whose value matches its DataSet copies
                    ' nothing here, and this table keeps its own default.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale follows the same rule and is compared by culture name through ToString.
                ' For example, a source on "en-GB" in a DataSet on "en-US" passes its "en-GB" to
                ' this table, while a source already on "en-US" copies nothing and stays tied to
                ' the DataSet. Locale drives string comparison and sorting in Select and DataView,
                ' so the choice here changes query results.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Because the comparison is by name, two distinct CultureInfo objects with the
                    ' same culture name count as equal, and nothing is copied.
                    Me.Locale = table.Locale
                End If
                ' Namespace is copied only when it differs from the DataSet's. An unset namespace
                ' is read from the DataSet, which keeps the table's XML element in the DataSet's
                ' namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Under Option Compare Binary, the Visual Basic default, this <> compares the
                    ' two namespace strings ordinally. Namespaces that differ only in letter case
                    ' therefore count as different, and the source's value is copied.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison to the
                ' DataSet.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only presizes row storage (DataTable's default is 50); it places
                ' no limit on the number of rows.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor for formatter-based serialization. The base constructor
            ''' restores the table's schema and data from info.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' VB requires MyBase.New as the first statement, so the restore always finishes
                ' before InitVars runs.
                MyBase.New(info, context)
                ' Unlike the public constructor, this path calls neither InitClass nor
                ' BeginInit/EndInit. The column set comes from the serialized data and not from
                ' code.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the table's own DataColumn instance, not a copy, so a change such as
            ''' AllowDBNull or Caption made through it applies to the whole table. In row indexers,
            ''' passing this object avoids a search by column name and keeps working if ColumnName
            ''' is renamed. A DataRow rejects a DataColumn from another instance of this table with
            ''' ArgumentException, so take the column from the same table the row belongs to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing while the field is unset. The Friend constructor above
                    ' assigns none of the column fields.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on. GeneratedCode marks them so code analysis treats them as tool-generated.
            ''' Every property that follows carries both attributes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing this object to DataRow.IsNull tests the row for DBNull in this
                    ' column without reading or converting the stored value.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' The same instance comes back on every call, so it can be compared by reference. For
            ''' example, a ColumnChanged handler can check e.Column Is table.qMasterIDColumn to
            ''' react only to edits of qMasterID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' String-based APIs such as DataTable.Select and DataView.RowFilter take the column's
            ''' name rather than this object. Building those strings from
            ''' qProductTypeColumn.ColumnName keeps them matching if the column is renamed, where a
            ''' typed literal would silently stop matching.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Changing DataType through this object is refused once the column holds data, so a
            ''' type change has to happen before any rows are loaded into the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning an Expression through this object turns the column into a computed one for
            ''' every row of this table. Its values can then no longer be written row by row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True through this object adds a UniqueConstraint on the column to
            ''' the table. It fails if existing rows already repeat a value, and once it is in
            ''' place, later duplicate values are rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView whose Sort names this column, for example qStockCodeColumn.ColumnName
            ''' &amp; " ASC", orders string values using this table's Locale and CaseSensitive
            ''' settings. The Friend constructor may have copied those settings from a source table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    ' ParcelID is a column like the others; nothing in this class makes it unique
                    ' or uses it as a key.
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' A DefaultValue set through this object is filled into rows created afterwards by
            ''' NewRow. Rows already in the table keep whatever they hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Compute works on names; for example, Compute("Sum(" &amp; CostSCColumn.ColumnName
            ''' &amp; ")", "") adds up the column across all rows. DBNull values are skipped, and a
            ''' table with no rows yields DBNull rather than zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Reading row(DevCostFCColumn, DataRowVersion.Original) gives the value as it stood at
            ''' the last AcceptChanges. A row added since then has no Original version, so that read
            ''' throws VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False through this object fails while any row already holds
            ''' DBNull in Status. After it succeeds, rows missing a Status value are rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True through this object makes later writes to BookValue in this
            ''' table's rows throw ReadOnlyException. Values already stored are kept.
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
            ''' Caption falls back to ColumnName while it is unset. Changing Caption through this
            ''' object relabels the column in bound grids, but Select, Compute and XML output still
            ''' use ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExchgRate is stored as its own column. Nothing here combines it with any cost or
            ''' value column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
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
            ''' AccruedInterest, DRAccruedInt and CRAccruedInt are three independent columns, each
            ''' with its own field. The same holds for the AmortAccreation, Diminution and gains
            ''' groups above and below.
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
            ''' ColumnMapping on this object controls how the column is written to XML. Element is
            ''' the default; Attribute and SimpleContent change the shape of the output, and Hidden
            ''' leaves the column out of WriteXml entirely.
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
            ''' Ordinal gives the column's current position in Columns. It shifts when an earlier
            ''' column is removed or inserted, while this reference keeps pointing at the same
            ''' column.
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
            
            ''' <summary>
            ''' The underscore belongs to the column's name. BndCalc_c is matched by exact spelling
            ''' when the property name is used.
            ''' </summary>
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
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
            ''' Only the column object is returned here. No format or length rule for the code it
            ''' holds is enforced in this class.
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
            
            ''' <summary>
            ''' MaxLength applies only if this is a string column, where -1 means no limit. Once a
            ''' limit is set, longer values written to a row are rejected instead of being cut
            ''' short.
            ''' </summary>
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
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' If Columns.Remove is given this column, the property keeps returning the detached
            ''' object until the field is reassigned. A row indexer given that detached column then
            ''' throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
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
            
            ''' <summary>
            ''' BndSecqRank is distinct from qRankColumn above; the two properties return different
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndSecqRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndSecqRank
                End Get
            End Property
            
            ''' <summary>
            ''' Entries added to ExtendedProperties through this object travel with the column's
            ''' schema when WriteXmlSchema is called. They have no effect on the values stored in
            ''' rows.
            ''' </summary>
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
            ''' With no setter on the property, a different DataColumn can be put into this slot
            ''' only by code inside the class. Settings such as Caption or DefaultValue can still be
            ''' changed through the object it returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    ' The object returned here is specific to this table instance. A Frequency
                    ' column taken from another instance of this table is a different object and
                    ' cannot stand in for it.
                    Return Me.columnFrequency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
