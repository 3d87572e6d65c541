Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Each private field here holds one DataColumn of this table. The matching public
            ''' property below returns the field as is: for example, columnqMasterFlag is returned
            ''' by qMasterFlagColumn. The lower-case "q" prefix is part of the column name, so keep
            ''' it in both the field name and the property name.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like every field in this list, columnHistoryDate is declared with no initializer, so
            ''' it holds Nothing from the moment the object is created until code in this class
            ''' assigns it. None of the three constructors below assigns a column field itself.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Visual Basic compares identifiers without regard to case, so columnQMasterID would
            ''' name this same field. A change that only alters the case of the q therefore compiles
            ''' without any error, and only the declared spelling is recorded in the compiled type
            ''' for reflection to find.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The declared type is DataColumn for every column in this list. The kind of value a
            ''' column stores lives in the DataType property of the column object, not in this
            ''' declaration, so nothing here tells whether qProductType holds text, a number or
            ''' something else.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are three separate fields, each
            ''' holding its own column. A value written to one of them through a row is not copied
            ''' to the others by anything in this class.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MaturityDate is one of three maturity-named fields, with columnBndSecMaturityDate
            ''' and columnMaturityDate4NCD further down. The digit 4 is part of the last name and
            ''' must be kept whenever that name is typed.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qFundCode and qStockCode both carry the lower-case q at the start of the name. A
            ''' case-sensitive search for FundCode with a capital Q in front will not find them.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Unlike its neighbours, ParcelID has no q prefix, so the q does not mark every
            ''' identifier-like column. Follow each name exactly as it is declared.
            ''' </summary>
            Private columnParcelID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnitFaceValue and ExFaceValue, declared further down, are separate fields. FaceValue
            ''' is only a shared part of the two names.
            ''' </summary>
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CostSC and CostFC differ only in their last two letters, as do MarketValueSC and
            ''' MarketValueFC. A one-letter slip when typing one of these names selects the other
            ''' column with no compile error, since both names exist.
            ''' </summary>
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' DevCostFC is a third cost field beside CostSC and CostFC. Nothing in this class
            ''' derives its value from them.
            ''' </summary>
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Status, like Board, Term, Class and Description, is a plain word with no prefix. A
            ''' text search for one of these bare words also matches unrelated code, so search for
            ''' the full field or property name instead.
            ''' </summary>
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' MarketValueSC is declared before MarketValueFC, in the same SC-then-FC order used
            ''' for CostSC and CostFC.
            ''' </summary>
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' RefMarketValueFC and DevCostFC end in FC, but no matching SC field appears for
            ''' either of them in this list.
            ''' </summary>
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExchgRate uses the short spelling Exchg, the same spelling as UnrealisedGainsExchg,
            ''' DRGainsExchg and CRGainsExchg. A search for the full word Exchange finds none of
            ''' them.
            ''' </summary>
            Private columnExchgRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' UnrealisedGainsStock is spelt Unrealised with an s, and so is UnrealisedGainsExchg.
            ''' A search for Unrealized with a z misses both.
            ''' </summary>
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each DR field in this list is followed directly by a CR field with the same
            ''' remaining name, in five pairs: DRGainsStock with CRGainsStock, DRGainsExchg with
            ''' CRGainsExchg, DRAccruedInt with CRAccruedInt, DRAmortAccre with CRAmortAccre, and
            ''' DRDiminution with CRDiminution.
            ''' </summary>
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ValGains, CheckValReturn and Ratio stand alone in this list. None of them has a DR
            ''' or CR partner or an SC or FC variant.
            ''' </summary>
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM share the upper-case YTM ending and are two separate
            ''' fields. The ending is kept exactly the same in both the field names and the property
            ''' names.
            ''' </summary>
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The unprefixed field spells AccruedInterest in full, while its DR and CR partners
            ''' end in AccruedInt. A search for AccruedInterest therefore finds only this one of the
            ''' three.
            ''' </summary>
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' AmortAccreation is spelt with "ea", and its DR and CR partners shorten it to
            ''' AmortAccre. Match each spelling exactly when writing code against these fields,
            ''' because any other spelling names no field here.
            ''' </summary>
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Unlike the two groups above, the Diminution group keeps the same word in all three
            ''' names: Diminution, DRDiminution and CRDiminution.
            ''' </summary>
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBankAccNo and qIntSector continue the q-prefixed names. The short forms Acc, No and
            ''' Int are kept as written in both the field names and the property names.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qRank and BndSecqRank are two different fields. In the second one the q sits inside
            ''' the name, after BndSec, so a search for names that begin with q misses it.
            ''' </summary>
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CloseCycle and StockCycle are separate fields that both end in Cycle. One cannot
            ''' stand in for the other.
            ''' </summary>
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExPreAcqSC and PreAcqSC differ only by the leading Ex. No plain PreAcq field without
            ''' SC appears in this list.
            ''' </summary>
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are declared next to each other and share the KeyIn start.
            ''' They are still two fields, each holding its own column.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBndLink uses Bnd, the same short form found in BndCalc_c, BndCustodian and
            ''' BndTypeDesc. Searches for these fields need that spelling as well as the full word
            ''' Bond.
            ''' </summary>
            Private columnqBndLink As Global.System.Data.DataColumn
            
            Private columnISINCode As Global.System.Data.DataColumn
            
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qIssuerCode has the q prefix and IssuedSize does not, even though the two are
            ''' declared one after the other.
            ''' </summary>
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnIssuedSize As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnqCountryID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Inactive, ListedFlag, IslamicFlag and SecuredFlag are four separate fields, and only
            ''' three of them end in Flag. The stored type of each is set on its column object, not
            ''' here.
            ''' </summary>
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnStockCycle As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The letters MV are part of the name LowCostMV. Because the MarketValue fields spell
            ''' their names out, a search for MarketValue will not find this field.
            ''' </summary>
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            Private columnBndSecqRank As Global.System.Data.DataColumn
            
            Private columnRatingAgency As Global.System.Data.DataColumn
            
            Private columnSingleIssue As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Coupon and PayCoupon are separate fields declared far apart in this list. A search
            ''' for Coupon finds both of them.
            ''' </summary>
            Private columnCoupon As Global.System.Data.DataColumn
            
            Private columnBndSecMaturityDate As Global.System.Data.DataColumn
            
            Private columnExcelBasis As Global.System.Data.DataColumn
            
            Private columnHolBasis As Global.System.Data.DataColumn
            
            Private columnSpread As Global.System.Data.DataColumn
            
            Private columnLCDAdj As Global.System.Data.DataColumn
            
            Private columnNCDAdj As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BndSecLCD and BndSecNCD share the BndSec start with BndSecqRank and
            ''' BndSecMaturityDate. These four fields are distinct from LCD, NCD, qRank and
            ''' MaturityDate.
            ''' </summary>
            Private columnBndSecLCD As Global.System.Data.DataColumn
            
            Private columnBndSecNCD As Global.System.Data.DataColumn
            
            Private columnMaturityDate4NCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qBondType spells Bond in full and has the q prefix, while BndTypeDesc uses Bnd and
            ''' has no prefix. The two names differ by more than a suffix, so a search for one will
            ''' not find the other.
            ''' </summary>
            Private columnqBondType As Global.System.Data.DataColumn
            
            Private columnSpecialValuation As Global.System.Data.DataColumn
            
            Private columnCreditScore As Global.System.Data.DataColumn
            
            Private columnBndCustodian As Global.System.Data.DataColumn
            
            Private columnSecuredFlag As Global.System.Data.DataColumn
            
            Private columnForeignStock As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CallableDate is declared well apart from the date-named fields near the top of the
            ''' list. The order of these declarations does not group columns by kind.
            ''' </summary>
            Private columnCallableDate As Global.System.Data.DataColumn
            
            Private columnBndTypeDesc As Global.System.Data.DataColumn
            
            Private columnTerm As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Class is a Visual Basic keyword. The column prefix is what lets columnClass be a
            ''' legal identifier without square brackets, and the Column suffix does the same for
            ''' ClassColumn.
            ''' </summary>
            Private columnClass As Global.System.Data.DataColumn
            
            Private columnPayCoupon As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qInvType is the last field declared. The order of field declarations has no effect
            ''' on the order of columns in the table, which depends only on the order in which
            ''' columns are added to its Columns collection.
            ''' </summary>
            Private columnqInvType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute on this constructor and on every member below
            ''' makes the debugger step over that member instead of into it when Just My Code is on.
            ''' To break inside one of them, turn that option off. The GeneratedCode attribute only
            ''' labels the member with a tool name and does not change how it runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' MyBase.New runs the parameterless TypedTableBase constructor, so the table
                ' starts with no columns and no rows before the steps below run.
                MyBase.New
                ' Other code finds this table inside its DataSet by this name, and XML writes it
                ' as the element name. A different string here would stop data keyed on this name
                ' from reaching this table.
                Me.TableName = "pvLorvoVexPositionMstHstGetBNDHolding"
                ' BeginInit and EndInit bracket InitClass, so the table finishes its setup of
                ' columns and constraints as one batch. It is not checked piece by piece while
                ' that setup is still half done.
                Me.BeginInit
                ' TableName is assigned before InitClass runs, so any work InitClass does already
                ' sees the table's final name.
                Me.InitClass
                ' No Try block surrounds these three calls. If InitClass throws, the exception
                ' leaves New at once and EndInit is not called on this instance.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Friend limits this constructor to code in the same assembly. It builds a new,
            ''' separate table from the settings of the table passed in. That table is only read,
            ''' never changed, and it is not attached to the new one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The base constructor runs first, so every setting assigned below overrides a
                ' default rather than being overwritten later.
                MyBase.New
                ' TableName is copied without any comparison, unlike the three settings checked
                ' next, so both tables carry the same name after this line.
                Me.TableName = table.TableName
                ' The table passed in must belong to a DataSet, because its DataSet is read here
                ' and on the next two checks. CaseSensitive is copied only when it differs from
                ' the DataSet's value. When the values match, the property is left unset, so this
                ' table follows the CaseSensitive value of the DataSet it joins. For example, with
                ' a table True and a DataSet False, True is copied. With both set to True, nothing
                ' is copied.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names as text, not by object identity. For
                ' example, a table in "en-US" inside a DataSet in "en-GB" gives "en-US" <>
                ' "en-GB", so this table keeps en-US. When both are "en-US", Locale is left to
                ' follow the DataSet.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace is copied only when it differs from the DataSet's namespace. Otherwise
                ' it stays unset, so the table keeps following its DataSet's namespace. This
                ' affects the XML namespace in which the table's rows are written and read.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because neither of them
                ' falls back to a DataSet value. Prefix is the XML namespace prefix.
                ' MinimumCapacity is the number of rows the table reserves room for at the start.
                Me.Prefix = table.Prefix
                ' This is the last step of this constructor, and it copies only table-level
                ' settings. No column, row, constraint or relation of the passed table is copied,
                ' and none of the column fields above is assigned on this path.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' This constructor is Protected and takes a SerializationInfo and a StreamingContext.
            ''' It is the constructor that .NET serialization calls when it rebuilds this table from
            ''' serialized data, and the Serializable attribute on the class is what allows that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from info first. InitVars must run after
                ' it, so that it works on the restored table, not on an empty one.
                MyBase.New(info, context)
                ' Unlike the public New, this path calls neither InitClass nor BeginInit and
                ' EndInit. The table's contents therefore come from the state the base constructor
                ' restores.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This property and the ones below return the DataColumn object itself, not a value
            ''' from any row. Use the result to index a row, to build a filter or sort expression,
            ''' or to test a cell for DBNull. If one of these is read before its field has been
            ''' assigned, it returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' The same DataColumn instance is returned on every call. Code may keep the
                    ' reference and compare it by identity for as long as the field is not
                    ' reassigned.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Because the property has only a Get, callers cannot replace the column the table
            ''' uses. They still receive the live DataColumn, so setting its ColumnName or ReadOnly
            ''' through the result changes that column for every user of this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' Each property name is built from its field name by dropping the leading word column
            ''' and adding Column at the end. For example, columnqMasterID becomes qMasterIDColumn
            ''' and columnHistoryDate becomes HistoryDateColumn. The same rule holds for every field
            ''' and property pair shown in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with the column object, as in row(table.PurchaseDateColumn), keeps
            ''' working after the column's ColumnName changes. Indexing with the text
            ''' row("PurchaseDate") then finds no column and throws an ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' The column returned here belongs to this table instance only. Using it to index a
            ''' row of another instance of the same table type throws an ArgumentException, because
            ''' a DataRow checks that the column belongs to its own table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' With the DataRow.Field(Of T) extension from System.Data.DataSetExtensions, a
            ''' nullable T turns a DBNull cell in this column into Nothing. A non-nullable T throws
            ''' on the same cell instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Filter and sort strings, such as those passed to DataTable.Select or a DataView,
            ''' name columns by text. Building them from qStockCodeColumn.ColumnName instead of a
            ''' literal keeps them in step with the column's actual name.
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
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' UnitFaceValueColumn.Ordinal gives the column's position in the table's Columns
            ''' collection, counted from 0. It gives -1 while the column does not belong to any
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Aggregate expressions such as table.Compute("Sum(CostSC)", Nothing) also name the
            ''' column by text, so CostSCColumn.ColumnName is a source for that text that follows
            ''' renames. Compute returns DBNull when no row takes part in the sum.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Once the column is in a table's Columns collection, its Table property points back
            ''' to the DataTable that owns it. Code that is given only StatusColumn can reach this
            ''' table through it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Reading through a column with a row version, as in row(table.BookValueColumn,
            ''' DataRowVersion.Original), returns the value as it stood before the last
            ''' AcceptChanges. Asking for a version the row does not have, such as Original on a
            ''' newly added row, throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue1IntColumn is a separate column from BookValueColumn. A value found in one
            ''' is not reflected in the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueSCColumn and MarketValueFCColumn are two distinct columns, as
            ''' CostSCColumn and CostFCColumn are above. Reading one member of a pair never yields
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' RefMarketValueFCColumn and LastMarketValueColumn are columns of their own, separate
            ''' from MarketValueFCColumn. They are returned from their own fields.
            ''' </summary>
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    ' A caller that reads this property in a tight loop pays only for a field
                    ' read, since the Get does no lookup and no allocation.
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStockColumn, DRGainsStockColumn and CRGainsStockColumn each return a
            ''' different field. No value in one column is derived from the others in this class.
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
            
            ''' <summary>
            ''' The Exchg group repeats the layout of the Stock group just above it, with one column
            ''' per field. The Stock and Exchg columns are never merged here.
            ''' </summary>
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
            ''' The AccruedInterest, AmortAccreation and Diminution groups follow the same
            ''' three-column layout as the gains groups. Each group has one unprefixed column plus a
            ''' DR column and a CR column.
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
            
            ''' <summary>
            ''' Property names keep the field spellings exactly, so this one is
            ''' AmortAccreationColumn while its partners are DRAmortAccreColumn and
            ''' CRAmortAccreColumn. A search for AmortAccre matches all three, while AmortAccreation
            ''' matches only this one.
            ''' </summary>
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
            ''' LCDColumn and NCDColumn return the holding-level columns. They are separate from
            ''' columnBndSecLCD and columnBndSecNCD, and separate from columnLCDAdj and
            ''' columnNCDAdj, which are declared as fields above.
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
            ''' The column name BndCalc_c is used as it stands, and the property name adds "Column"
            ''' directly after the underscore and the "c".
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
            
            ''' <summary>
            ''' ExPreAcqColumn, ExPreAcqSCColumn and PreAcqSCColumn are three separate columns. The
            ''' "Ex" and "SC" parts are part of each name, so a caller must pick the exact property
            ''' it needs.
            ''' </summary>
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
            
            ''' <summary>
            ''' AllowDBNull, read through KeyInDateColumn, tells whether a row may leave this cell
            ''' empty. The setting lives on the column, so it applies to every row of the table
            ''' alike.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength on the returned column limits the length of text values when it is set
            ''' above -1, and -1 means no limit. The limit is checked each time a row's cell is set.
            ''' </summary>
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
            ''' Unique and DefaultValue are further column-wide settings reached through the result.
            ''' DefaultValue fills this cell in each new row created after it is set, and Unique
            ''' makes the table reject a second row that holds the same value.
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
            ''' BndSecqRankColumn returns a column of its own, separate from qRankColumn above.
            ''' Reading one never gives the value of the other.
            ''' </summary>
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
            ''' The Get reads only the field and takes no lock. Reading FrequencyColumn while other
            ''' code fills the table therefore returns whatever the field holds at that moment, and
            ''' code that reassigns column fields while other threads read them needs its own
            ''' locking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
