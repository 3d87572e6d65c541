Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn object handed out by the read-only property named
            ''' after it with "Column" appended. For example, columnCostSC is returned by
            ''' CostSCColumn. While a field is Nothing, its property returns Nothing. Code that
            ''' indexes a row with that property then fails at the indexing call, not here.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like every column field here, it is declared with no initializer, so it holds
            ''' Nothing from the moment the object is created until a member of this class stores a
            ''' column in it. Being Private, it can be assigned only by code inside this class.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The field's name has no effect on how data is handled. Loading, XML and the string
            ''' indexer go by the column object's ColumnName, which this declaration does not fix.
            ''' Renaming the field means changing the Return in qMasterIDColumn to match, or the
            ''' build fails.
            ''' </summary>
            Private columnqMasterID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The field is typed as the general DataColumn, so the declaration says nothing about
            ''' which values the column accepts. The permitted type, the null rule and the default
            ''' live on the column object's own DataType, AllowDBNull and DefaultValue.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are three separate fields, each with
            ''' its own property. Nothing in these declarations relates their values to one another.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This is distinct from columnBndSecMaturityDate and columnMaturityDate4NCD, declared
            ''' further down. The three names share a stem, and a property that returns the wrong
            ''' one of them still compiles.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The order of the field declarations does not set the order of the table's columns.
            ''' That order, and so each column's Ordinal, depends only on the order in which columns
            ''' are added to Columns.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Nothing in this declaration makes the column a key. Whether rows are unique on it
            ''' depends on the table's PrimaryKey and Constraints.
            ''' </summary>
            Private columnParcelID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' columnUnitFaceValue and columnExFaceValue are two separate columns, despite the
            ''' shared FaceValue stem.
            ''' </summary>
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' No member here computes this column from columnCostFC. A DataColumn value is derived
            ''' from other columns only when that column has an Expression set.
            ''' </summary>
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This holds the column object, not a status value. The value for a given row is read
            ''' through the row, for example row(StatusColumn).
            ''' </summary>
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This is separate from columnBookValue above, despite the shared prefix. A value
            ''' written to one is not seen in the other.
            ''' </summary>
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table does not enforce agreement between this column and the MarketValue
            ''' columns. A DataTable checks only constraints and column rules such as AllowDBNull,
            ''' MaxLength and Unique.
            ''' </summary>
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Storing a value in this column changes no other column. A DataTable recomputes a
            ''' column only when that column has an Expression.
            ''' </summary>
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Each DR and CR pair is declared in DR-then-CR order. The matching properties below
            ''' follow the same order, so keeping it for a new pair keeps the two lists aligned.
            ''' </summary>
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
            
            ''' <summary>
            ''' columnPurchaseYTM and columnValueYTM are two separate columns. A value stored in one
            ''' is not copied to the other.
            ''' </summary>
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
            
            ''' <summary>
            ''' columnLCD, columnLCDAdj and columnBndSecLCD are three separate columns, as are
            ''' columnNCD, columnNCDAdj and columnBndSecNCD. Their values are not linked by any
            ''' declaration here.
            ''' </summary>
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The underscore and the trailing c are part of the identifier, and BndCalc_cColumn
            ''' keeps them unchanged.
            ''' </summary>
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are not filled automatically. On a new row, a DataColumn takes
            ''' a value only from DefaultValue, from AutoIncrement or from an explicit assignment.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqBndLink As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This holds the column, not a code. A DataColumn of type String checks a value's
            ''' length only when MaxLength is set, and checks no other format.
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
            
            ''' <summary>
            ''' Declaring the field hides no rows. A DataTable leaves rows out only through Select,
            ''' a DataView or a RowFilter, so rows flagged here still appear in Rows.
            ''' </summary>
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnStockCycle As Global.System.Data.DataColumn
            
            Private columnLowCostMV As Global.System.Data.DataColumn
            
            Private columnListedFlag As Global.System.Data.DataColumn
            
            Private columnIslamicFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This is separate from columnqRank. Code that must choose between them has to use the
            ''' matching column, because both are DataColumn and a swap compiles.
            ''' </summary>
            Private columnBndSecqRank As Global.System.Data.DataColumn
            
            Private columnRatingAgency As Global.System.Data.DataColumn
            
            Private columnSingleIssue As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnCoupon As Global.System.Data.DataColumn
            
            Private columnBndSecMaturityDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' columnExcelBasis and columnHolBasis are two separate columns. The table does not
            ''' choose which of them applies to a row.
            ''' </summary>
            Private columnExcelBasis As Global.System.Data.DataColumn
            
            Private columnHolBasis As Global.System.Data.DataColumn
            
            Private columnSpread As Global.System.Data.DataColumn
            
            Private columnLCDAdj As Global.System.Data.DataColumn
            
            Private columnNCDAdj As Global.System.Data.DataColumn
            
            Private columnBndSecLCD As Global.System.Data.DataColumn
            
            Private columnBndSecNCD As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The digit is part of the identifier. VB allows digits after the first character, so
            ''' the name is used exactly as written.
            ''' </summary>
            Private columnMaturityDate4NCD As Global.System.Data.DataColumn
            
            Private columnqBondType As Global.System.Data.DataColumn
            
            Private columnSpecialValuation As Global.System.Data.DataColumn
            
            Private columnCreditScore As Global.System.Data.DataColumn
            
            Private columnBndCustodian As Global.System.Data.DataColumn
            
            Private columnSecuredFlag As Global.System.Data.DataColumn
            
            Private columnForeignStock As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' A DataTable supports only unique and foreign key constraints. An ordering rule
            ''' between this date and another date on the same row cannot be declared on the table
            ''' and has to be checked in code, such as a RowChanging handler.
            ''' </summary>
            Private columnCallableDate As Global.System.Data.DataColumn
            
            Private columnBndTypeDesc As Global.System.Data.DataColumn
            
            Private columnTerm As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Class is a VB keyword but columnClass is not, so the field needs no brackets. A
            ''' member named just Class would have to be written as [Class].
            ''' </summary>
            Private columnClass As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' columnPayCoupon is a separate column from columnCoupon. Assigning one leaves the
            ''' other as it was.
            ''' </summary>
            Private columnPayCoupon As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This is the last of the column fields. A column added later needs a field like these
            ''' and an assignment that fills it, or anything that returns the field yields Nothing.
            ''' </summary>
            Private columnqInvType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table that can be used on its own or inside DsProGenBo. The table
            ''' name is the element name used when the table is written to or read from XML. It must
            ''' match the name the service sends, otherwise incoming rows are not loaded into this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor leaves the table with no columns and no rows. Everything
                ' else the table needs comes from the calls that follow.
                MyBase.New
                ' The name is set first so it is already in place when InitClass runs between
                ' BeginInit and EndInit.
                Me.TableName = "pvLorvoVexPositionMstHstGetBNDHolding"
                ' BeginInit and EndInit bracket InitClass. DataTable holds back some setup work
                ' until EndInit, such as applying column expressions and constraints added during
                ' initialisation. EndInit must still be reached after any change to InitClass.
                ' Nothing should use the table between the two calls.
                Me.BeginInit
                ' Among the three constructors, only this one calls InitClass. The Friend
                ' constructor and the deserialization constructor produce a table without it.
                Me.InitClass
                ' If InitClass throws, EndInit is skipped and the exception leaves New, so the
                ' caller never receives the half-built table.
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Takes the table-level settings of an existing untyped table. Its columns, rows and
            ''' constraints are not taken. The table must not be Nothing, since its TableName is
            ''' read first. It must also belong to a DataSet: table.DataSet is read without a check,
            ''' so a table outside any DataSet raises NullReferenceException at the first
            ''' comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Unlike the public constructor, this one calls neither BeginInit, InitClass nor
                ' EndInit. The table it builds starts with no columns unless something else adds
                ' them.
                MyBase.New
                ' Nothing ties this table to the source table afterwards, so later renames of
                ' table are not seen here. If this table is added to a DataSet that already holds
                ' a table with the same name and namespace, Tables.Add raises
                ' DuplicateNameException.
                Me.TableName = table.TableName
                ' A DataTable's CaseSensitive, Locale and Namespace follow its DataSet until they
                ' are set explicitly. Copying a value only when it differs keeps that link.
                ' Assigning it every time would pin the value on this table, and a later change on
                ' the owning DataSet would no longer reach it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive governs string comparison in Select, sorting, row filters and
                    ' unique constraints on this table. For example, with it False, "ABC" and
                    ' "abc" count as the same value.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Compared through ToString, which gives the culture name. Two distinct
                ' CultureInfo objects for the same culture therefore count as equal. For example,
                ' "en-GB" against "en-GB" leaves Locale unset, so it is still taken from the
                ' DataSet.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Once this assignment runs, Locale is pinned on this table. A later Locale
                    ' change on a DataSet this table joins no longer reaches it.
                    Me.Locale = table.Locale
                End If
                ' Namespace decides the XML namespace of the table's element when it is written or
                ' read. When it equals the DataSet's namespace, it is left to be inherited.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' After this assignment, the namespace stays with this table even if the
                    ' DataSet it later joins changes its own. XML written or read for this table
                    ' then uses this namespace on the table's elements.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are not inherited from a DataSet, so both are copied
                ' every time, even when they hold the default.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only sets how many rows space is reserved for at the start. It
                ' is not an upper limit on rows, and its default is 50.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Restores the table when the DataSet is deserialized through SerializationInfo. The
            ''' base constructor reads the table's schema and rows from info. VB requires MyBase.New
            ''' as the first statement, so InitVars always runs against the restored table and never
            ''' before it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' context is passed straight to the base constructor. No statement in this
                ' constructor reads context or info itself.
                MyBase.New(info, context)
                ' InitClass is not called here, so the columns are the ones restored from info
                ' rather than a freshly built set. InitVars is the only call made after the base
                ' constructor restores the table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These read-only properties hand out the column objects themselves. Indexing a row
            ''' with one of them skips the name lookup an indexer with a string does. Dropping a
            ''' property from this class surfaces as a compile error, where a wrong column name
            ''' would only raise ArgumentException at run time. Every call returns the same object,
            ''' so a change made through it, such as to AllowDBNull or DefaultValue, applies to the
            ''' table for every caller. DebuggerNonUserCode makes the debugger step over these
            ''' getters when only user code is debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field as it stands. No column is created or looked up here, so
                    ' this returns Nothing if the field was never set.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Test row.IsNull(HistoryDateColumn) before reading the value. A DBNull raises
            ''' InvalidCastException when converted to Date, and the column overload of IsNull also
            ''' skips the name lookup that the string overload needs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter does one field read and takes no lock. A DataTable supports
                    ' concurrent reads only, so writes to rows through this column from several
                    ' threads need outside synchronisation.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' The column belongs to this table instance alone. Indexing a row of another instance
            ''' of the same typed table with it raises ArgumentException, so code that works with
            ''' two such tables must take each column from its own table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Some APIs take a column name as a string, such as Select filters, DataView.Sort and
            ''' Compute. qProductTypeColumn.ColumnName supplies that name, so a renamed column does
            ''' not leave a stale literal behind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            ''' <summary>
            ''' row(PurchaseDateColumn, DataRowVersion.Original) returns the value as last accepted.
            ''' A row that was added and not yet accepted has no original version, and the read
            ''' raises VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Changing DataType on the returned column once the table holds rows raises
            ''' ArgumentException. A type change has to be made before any row is loaded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False on the returned column fails when an existing row
            ''' already holds DBNull in it. After it succeeds, adding a row with DBNull here fails
            ''' too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on the returned column adds a UniqueConstraint to the table.
            ''' It fails if two rows already share a value, and afterwards an add or change that
            ''' would duplicate a value raises ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Expression on the returned column turns it into a computed column. Its
            ''' values can no longer be assigned directly, and an assignment raises
            ''' ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find can look rows up by this column only if the column is in the table's
            ''' PrimaryKey. With no primary key set, Find raises MissingPrimaryKeyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' ColumnMapping on the returned column decides how WriteXml writes the value: as an
            ''' element, as an attribute, as simple content, or not at all when Hidden. It has no
            ''' effect on how the value is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' CostSCColumn and CostFCColumn return two distinct column objects. Using one where
            ''' the other is meant compiles without complaint and reads the wrong value, so the
            ''' suffix must be checked at each call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    ' Calling this getter in a loop costs one field read per call and changes no
                    ' state.
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True on the returned column still lets values be set while a row
            ''' is detached. A change after the row has been added to the table raises
            ''' ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on the returned column fills new rows created by NewRow. Rows already
            ''' in the table keep their values when the default is changed later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' MaxLength on the returned column applies only to String columns, and the default of
            ''' -1 sets no limit. Assigning a longer value to a row raises ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Caption on the returned column defaults to ColumnName and is what bound grid headers
            ''' show. Setting it changes no stored data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Through the Object-typed indexer, an empty cell reads as DBNull.Value, not Nothing.
            ''' A test against Nothing misses it, while IsNull or a comparison with DBNull.Value
            ''' catches it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueSCColumn, MarketValueFCColumn and RefMarketValueFCColumn return three
            ''' distinct columns whose names differ only in prefix or suffix. Picking the wrong one
            ''' compiles and runs without error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    ' When the field is Nothing, this getter does not fall back to a lookup by
                    ' name in Columns. The caller gets exactly what the field holds.
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Compute on the table takes the column name as text, for example "Sum(" &amp;
            ''' MarketValueFCColumn.ColumnName &amp; ")". Building the text this way keeps it in
            ''' step with the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' An aggregate such as Sum over this column skips rows whose value is DBNull. A table
            ''' with no rows gives DBNull rather than zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefMarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Rows in the Deleted state stay in Rows until AcceptChanges. Reading their current
            ''' value through this column raises DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning through this column sets only the row's current value. RejectChanges on
            ''' the row brings back the last accepted value, and AcceptChanges makes the new value
            ''' the original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit on a row, values set through this column are held as
            ''' the proposed version. CancelEdit drops them, and EndEdit applies column rules and
            ''' constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' The DR and CR pairs that follow, for gains, accrued interest, amortisation and
            ''' diminution, are each two separate columns. Nothing in these getters relates one
            ''' member of a pair to the other or to the column they sit beside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter has no side effect. Reading it repeatedly during one operation
                    ' always gives the reference the field holds at that moment.
                    Return Me.columnDRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' The DR and CR values are kept in separate columns, so a total across them has to be
            ''' built in code or with a column Expression. The table adds nothing by itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Select on the table returns current rows only by default. Deleted rows are left out
            ''' of a filter on this column unless a DataViewRowState is passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' After Columns.Remove, a column is still reachable here but no longer belongs to the
            ''' table. Indexing a row with it then raises ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' Data binding lists this column under its ColumnName. The property's own name plays
            ''' no part in binding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRGainsExchg
                End Get
            End Property
            
            ''' <summary>
            ''' GetChanges on the table copies only rows that are added, modified or deleted.
            ''' Setting a value through this column on an Unchanged row moves that row to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValGains
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches this table by TableName and namespace, then matches this column by
            ''' ColumnName. MissingSchemaAction decides whether an unmatched incoming column is
            ''' added, ignored or raises an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CheckValReturnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheckValReturn
                End Get
            End Property
            
            ''' <summary>
            ''' For a Double column, a stored NaN or infinity is a real value, not DBNull, so IsNull
            ''' returns False for it. Code that treats such values as missing must test for them
            ''' itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatio
                End Get
            End Property
            
            ''' <summary>
            ''' Values assigned through this column are converted to its DataType. A value that
            ''' cannot be converted raises ArgumentException naming the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Precision comes from the column's DataType, not from this property. A Decimal keeps
            ''' exact decimal fractions, where a Double can round them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' When WriteXml runs without a schema, a DBNull in this column leaves the element out
            ''' for that row. Reading the XML back gives DBNull again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml with XmlWriteMode.DiffGram also writes the original value of any row whose
            ''' value here was changed, so a reader can rebuild both versions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of the table's ColumnChanging event receive the changed column in their
            ''' arguments. Comparing e.Column with DRAccruedIntColumn tells which column is being
            ''' changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging handler, setting ProposedValue replaces the value about to be
            ''' stored in this column, and throwing an exception cancels the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAccruedIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAccruedInt
                End Get
            End Property
            
            ''' <summary>
            ''' The spelling AmortAccreation is kept as written and must be used exactly. The DR and
            ''' CR columns beside it end in AmortAccre instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' Clear on the table removes all rows but keeps this column, so the reference stays
            ''' valid. Reset on a DataTable removes the columns as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Copy on the table builds a new table with new column objects. This property on the
            ''' original still returns the original's column, which cannot index the copy's rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ImportRow copies a row from another table and matches this column by ColumnName. The
            ''' imported row keeps its values and its RowState.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow on the table fills this column from the value array by position in
            ''' Columns, not by name. The array must therefore follow column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' A row's ItemArray is ordered by Ordinal. Code that reads ItemArray by position must
            ''' use this column's Ordinal, which changes when columns are inserted before it or
            ''' SetOrdinal is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal on the returned column gives its position in Columns. Removing an earlier
            ''' column shifts it down by one, for example from 45 to 44.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' The column's Namespace and Prefix follow the table's unless set on the column
            ''' itself. They change how the value appears in XML, not how it is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' This is separate from BndSecqRankColumn further down. Both names end in qRank, and
            ''' the compiler cannot catch a swap between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' The column's Table property points back to this table. It becomes Nothing once the
            ''' column is removed from Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' Changing ColumnName on the returned column renames it everywhere a name is used:
            ''' string indexers, filters, XML and binding. This property keeps working because it
            ''' returns the object, not a name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' This column is distinct from the LCDAdj and BndSecLCD columns declared among the
            ''' fields. The table keeps no link between their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' Like LCDColumn, this is one of three similarly named columns, alongside NCDAdj and
            ''' BndSecNCD. No value is carried from one to another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The name is used exactly as written, underscore and lower-case c included.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' A table-level RowChanging handler sees the whole row at once. A rule comparing this
            ''' column with UnitFaceValueColumn belongs there, because a per-column handler sees
            ''' only one proposed value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcqColumn, ExPreAcqSCColumn and PreAcqSCColumn return three columns whose names
            ''' differ only by a prefix or suffix. A swap between them compiles and runs.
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
            
            ''' <summary>
            ''' The column's DataType decides how a Select filter compares it with a literal. A
            ''' String column compares text, so '10' sorts before '9'.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' DateTimeMode on the returned column controls how DateTime values are serialised with
            ''' respect to time zone. Once the table holds rows, it can change only between
            ''' Unspecified and UnspecifiedLocal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' This getter records no user and no time. The column stores only what is assigned to
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation built on this column requires the same DataType on both sides. By
            ''' default it adds a constraint that rejects a child value with no parent row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' In a filter string, a text literal compared with this column needs single quotes,
            ''' with any quote inside it doubled. Otherwise Select raises a syntax or evaluation
            ''' exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' LIKE in a filter on this column accepts * or % wildcards only at the start or end of
            ''' the pattern. A wildcard in the middle raises an exception.
            ''' </summary>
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
            
            ''' <summary>
            ''' For a Boolean column, the filter text is written as = True or = False without
            ''' quotes.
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
            
            ''' <summary>
            ''' Each flag column beside this one is separate, and the table checks no combination
            ''' between them.
            ''' </summary>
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
            ''' A DataColumn puts no range on numeric values, so a zero or negative value stored
            ''' here is accepted. Code that divides by it has to test it first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are declared on this typed table alongside the base DataTable
            ''' row events of similar names. They are separate events, so a handler added to one of
            ''' these is not added to the base event, and the reverse also holds. Any code that
            ''' listens to both must remove its handlers from both, or the table keeps a reference
            ''' to the listener.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanging As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' This event shares the Changing event's delegate type, so one handler method can be
            ''' attached to all four events. The handler has to tell which event fired from the
            ''' arguments it receives.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowChanged As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers are attached with AddHandler or through a WithEvents variable and Handles.
            ''' In VB, RaiseEvent on an event with no handlers does nothing, so raising these events
            ''' needs no check for Nothing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleting As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers run in the order they were added. One that throws stops those after it, and
            ''' the exception propagates out of RaiseEvent to the code that raised the event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetBNDHoldingRowDeleted As pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
