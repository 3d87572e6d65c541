Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOFundCalsavoRow)
        
        ''' <summary>
        ''' aaDORDAVIOFundCalsavoDataTable holds one fund per row, nested in dsCALSAVOTran. It derives from
        ''' TypedTableBase(Of aaDORDAVIOFundCalsavoRow), so For Each and LINQ over the table yield typed rows
        ''' without casts. The table and the dataset are both Partial, so extra members can go in a
        ''' separate partial class file. GeneratedCode marks these members as produced by the
        ''' TypedDataSetGenerator from the dataset schema, so changes belong in that schema or in a
        ''' partial file. DebuggerNonUserCode makes the debugger step over them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The parameterless base constructor yields an empty, unnamed table; everything that
            ' turns it into this typed table comes from the name set below and the InitClass call.
            MyBase.New
            ' ADO.NET matches incoming data to a table by its name: DataSet.Merge and XML reading
            ' pair tables by TableName. If this name changes without the service's schema changing
            ' too, data from the service no longer lands in this table.
            Me.TableName = "aaDORDAVIOFundCalsavo"
            ' Keep InitClass between BeginInit and EndInit. While initialization is in progress,
            ' ADO.NET defers parts of table setup and finishes them in EndInit, so the table
            ' should not be used before EndInit returns.
            Me.BeginInit
            ' InitClass is called only in this constructor. The serialization constructor gets its
            ' columns back from info instead and then rebinds the fields through InitVars.
            Me.InitClass
            ' If InitClass throws, EndInit is never reached. The exception leaves the constructor,
            ' so the caller gets no partly built table to use.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This builds a typed table from the table-level settings of an untyped table. Columns and
        ''' rows are not copied here. The source must belong to a DataSet, because table.DataSet is
        ''' read without a check and a standalone table raises NullReferenceException. Friend limits
        ''' callers to this assembly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor calls neither InitClass nor InitVars and assigns none of the column
            ' fields. On a table built here, every ...Column property therefore returns whatever
            ' those fields already hold.
            MyBase.New
            ' The source table's name is taken over instead of the fixed name the parameterless
            ' constructor sets, so a table built this way keeps the name its data arrived under.
            Me.TableName = table.TableName
            ' A DataTable inside a DataSet follows the dataset's CaseSensitive value until the
            ' property is set on the table itself. Copying it only when the source table differs
            ' from its dataset keeps an inheriting table inheriting. Setting it every time would
            ' fix the value on this table, and later changes to the dataset would stop reaching
            ' it. Example: dataset False and source table True, so this table is set to True. If
            ' both are False, nothing is set and this table keeps following its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Once CaseSensitive is set on this table, it governs case handling in this
                ' table's own string comparisons, such as Select filters, sorting and unique
                ' constraints, whatever the dataset holds.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, so two separate CultureInfo
            ' objects for the same culture count as equal and nothing is copied. Example: the
            ' source table uses "en-US" while its dataset uses "en-GB", so the names differ and
            ' "en-US" is set on this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' A Locale set here then drives culture-sensitive comparisons on this table's
                ' string columns, such as sorting and Select filters, separately from the
                ' dataset's own Locale.
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule: only a namespace the source table holds
            ' apart from its dataset is carried over, and an inherited one stays inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' WriteXml and ReadXml use Namespace to qualify this table's XML element. Incoming
                ' XML whose element carries another namespace is therefore not matched to this
                ' table.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison to the dataset.
            ' MinimumCapacity only sizes the row storage reserved up front and does not cap how
            ' many rows the table can hold.
            Me.Prefix = table.Prefix
            ' Prefix is the XML namespace prefix written with Namespace. For MinimumCapacity, a
            ' source value of 500 makes this table reserve room for 500 rows up front, and a 501st
            ' row is still added normally.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The protected (info, context) constructor is the one .NET serialization calls to rebuild
        ''' a DataTable. Without it, a serialized instance of this table cannot come back as its
        ''' typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' InitVars must come after the base constructor, because only then are the columns and
            ' rows restored from info. No column field is assigned in this constructor itself, so
            ' every ...Column property here depends on that call.
            MyBase.New(info, context)
            ' No TableName is set in this constructor, because the table name comes back from info
            ' together with the schema and rows restored by the base constructor.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns its stored DataColumn without a null check or lazy
        ''' creation, so it returns Nothing if the field has not been bound. Indexing rows with
        ''' these columns instead of string names turns a removed or renamed column into a compile
        ''' error. A missing string name only fails at run time with an ArgumentException from the
        ''' row indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' A DataColumn from this property belongs to this table instance only. Using it to
                ' index a row of another table, even one with the same schema, raises
                ' ArgumentException because the column is not part of that row's table.
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' A cell with no value reads as DBNull.Value, not Nothing. Test
        ''' row.IsNull(FundPrefixColumn) before casting, since a DirectCast of DBNull.Value to
        ''' String throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundPrefixColumn() As DataColumn
            Get
                Return Me.columnFundPrefix
            End Get
        End Property
        
        ''' <summary>
        ''' Passing this column with a version, as in row(FundPrefixMapColumn,
        ''' DataRowVersion.Original), reads the value from before the pending changes. On a row
        ''' whose RowState is Added, no Original version exists and the read raises
        ''' VersionNotFoundException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundPrefixMapColumn() As DataColumn
            Get
                Return Me.columnFundPrefixMap
            End Get
        End Property
        
        ''' <summary>
        ''' The same DataColumn object is returned on every call. A ColumnChanged handler can
        ''' therefore compare e.Column with this property using Is and react only when this field
        ''' changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        ''' <summary>
        ''' If MaxLength is set on the returned column, writing a longer string raises
        ''' ArgumentException. FundDescColumn.MaxLength gives the limit, and -1 means none is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundDescColumn() As DataColumn
            Get
                Return Me.columnFundDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Select, DataView.RowFilter and DataView.Sort take column names as text, not DataColumn
        ''' objects. Building those strings from BNDSourceColumn.ColumnName keeps them in step with
        ''' the schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BNDSourceColumn() As DataColumn
            Get
                Return Me.columnBNDSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQTSourceColumn() As DataColumn
            Get
                Return Me.columnEQTSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEVSourceColumn() As DataColumn
            Get
                Return Me.columnDEVSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXSourceColumn() As DataColumn
            Get
                Return Me.columnFXSource
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet.Merge and ReadXml pair incoming columns with this table's columns by ColumnName,
        ''' not by this object. If ColumnName is changed, incoming values stop landing here even
        ''' though this property still returns the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityLocColumn() As DataColumn
            Get
                Return Me.columnPaymentEntityLoc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityForColumn() As DataColumn
            Get
                Return Me.columnPaymentEntityFor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignLiquidityCurrColumn() As DataColumn
            Get
                Return Me.columnForeignLiquidityCurr
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal gives the column's position in Columns and in row.ItemArray. For example, a
        ''' column with Ordinal 14 is ItemArray(14). Ordinals shift when an earlier column is
        ''' removed, so keep the DataColumn rather than the number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qManagerCodeColumn() As DataColumn
            Get
                Return Me.columnqManagerCode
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
        Public ReadOnly Property ADIColumn() As DataColumn
            Get
                Return Me.columnADI
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADINoColumn() As DataColumn
            Get
                Return Me.columnADINo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqtMonitorFlagColumn() As DataColumn
            Get
                Return Me.columnEqtMonitorFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndMonitorFlagColumn() As DataColumn
            Get
                Return Me.columnBndMonitorFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Compute with an aggregate such as Sum over this column's name works only if the column's
        ''' DataType is numeric. Over a string column, Compute raises an exception instead of
        ''' returning a total.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundPaidUpCapitalColumn() As DataColumn
            Get
                Return Me.columnFundPaidUpCapital
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MgsFlagColumn() As DataColumn
            Get
                Return Me.columnMgsFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCDSAccColumn() As DataColumn
            Get
                Return Me.columnqCDSAcc
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds DateTime values, its DateTimeMode decides how they are adjusted
        ''' when the DataSet is serialized across time zones. The default, UnspecifiedLocal, treats
        ''' them as local time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinanceYrStartColumn() As DataColumn
            Get
                Return Me.columnFinanceYrStart
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinanceYrEndColumn() As DataColumn
            Get
                Return Me.columnFinanceYrEnd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomFinanceYrEndColumn() As DataColumn
            Get
                Return Me.columnNomFinanceYrEnd
            End Get
        End Property
        
        ''' <summary>
        ''' row.Field(Of T)(InactiveDateColumn) turns DBNull.Value into Nothing when T is nullable,
        ''' such as Date?. With a non-nullable T, the same null cell throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveDateColumn() As DataColumn
            Get
                Return Me.columnInactiveDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlaceFlagColumn() As DataColumn
            Get
                Return Me.columnPlaceFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshCPGroupColumn() As DataColumn
            Get
                Return Me.columnqCshCPGroup
            End Get
        End Property
        
        ''' <summary>
        ''' A written value whose type differs from the column's DataType is converted. If
        ''' conversion fails, as with non-numeric text going into a numeric column, the assignment
        ''' raises ArgumentException and the cell keeps its old value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxTenorColumn() As DataColumn
            Get
                Return Me.columnMaxTenor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMFIslamicColumn() As DataColumn
            Get
                Return Me.columnSMFIslamic
            End Get
        End Property
        
        ''' <summary>
        ''' Writing through this column raises ColumnChanging before the value is stored and
        ''' ColumnChanged after it. A handler that throws in ColumnChanging stops the write from
        ''' taking effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitGrpColumn() As DataColumn
            Get
                Return Me.columnLimitGrp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrintPageFlagColumn() As DataColumn
            Get
                Return Me.columnPrintPageFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic identifiers cannot start with a digit, so this property has a leading
        ''' underscore while its field is column7DLimit. Code that refers to the column through this
        ''' table must use the underscored name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _7DLimitColumn() As DataColumn
            Get
                ' The field and the public name differ, so a search for column7DLimit finds only
                ' the field while callers use _7DLimitColumn. If the ColumnName itself starts with
                ' a digit, RowFilter and Expression strings must wrap it in square brackets, or
                ' the expression parser rejects it.
                Return Me.column7DLimit
            End Get
        End Property
        
        ''' <summary>
        ''' The leading underscore has the same cause as on _7DLimitColumn: the backing field is
        ''' column31DLimit, but the public name cannot begin with 3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _31DLimitColumn() As DataColumn
            Get
                ' The bracket rule holds here too. For example, a filter built from
                ' _31DLimitColumn.ColumnName should be written as "[" & name & "] > 0" rather than
                ' name & " > 0".
                Return Me.column31DLimit
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, row(CreditLimitColumn) returns the proposed value, while
        ''' row(CreditLimitColumn, DataRowVersion.Current) still returns the value from before the
        ''' edit. CancelEdit discards the proposal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreditLimitColumn() As DataColumn
            Get
                Return Me.columnCreditLimit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundTypeColumn() As DataColumn
            Get
                Return Me.columnqFundType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndInLimitColumn() As DataColumn
            Get
                Return Me.columnBndInLimit
            End Get
        End Property
        
        ''' <summary>
        ''' Writing to this column moves an Unchanged row to Modified, so GetChanges and a data
        ''' adapter's Update include that row. AcceptChanges returns it to Unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView sorted ascending on this column's name puts rows with null cells first,
        ''' because DBNull compares lower than any value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundSortIndexColumn() As DataColumn
            Get
                Return Me.columnFundSortIndex
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecialValuationColumn() As DataColumn
            Get
                Return Me.columnSpecialValuation
            End Get
        End Property
        
        ''' <summary>
        ''' If the returned column has an Expression, its value is computed from other columns and
        ''' it is read-only, so assigning to it raises an exception. Check Expression before
        ''' writing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManagementFeeColumn() As DataColumn
            Get
                Return Me.columnManagementFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeFeeColumn() As DataColumn
            Get
                Return Me.columnTrusteeFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignFlagColumn() As DataColumn
            Get
                Return Me.columnForeignFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFlagColumn() As DataColumn
            Get
                Return Me.columnUTFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FG1Column() As DataColumn
            Get
                Return Me.columnFG1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FG2Column() As DataColumn
            Get
                Return Me.columnFG2
            End Get
        End Property
        
        ''' <summary>
        ''' A name lookup in Columns ignores case unless two column names differ only in case, so a
        ''' string that differs from ColumnName only in case still finds this column. The property
        ''' skips that lookup altogether.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContactPersonColumn() As DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCityColumn() As DataColumn
            Get
                Return Me.columnqCity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStateColumn() As DataColumn
            Get
                Return Me.columnqState
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping on the returned column decides whether WriteXml writes the value as a
        ''' child element or as an attribute. Changing it alters the XML this table produces and the
        ''' shape ReadXml expects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryColumn() As DataColumn
            Get
                Return Me.columnqCountry
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WebsiteColumn() As DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable supports concurrent reads but not concurrent writes. Code that sets this
        ''' column from several threads has to synchronize those writes itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelColumn() As DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ICColumn() As DataColumn
            Get
                Return Me.columnIC
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True on the returned column adds a UniqueConstraint to the table.
        ''' After that, adding a second row with a value already present raises ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KWSPCodeColumn() As DataColumn
            Get
                Return Me.columnKWSPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIndexBenchmarkColumn() As DataColumn
            Get
                Return Me.columnqIndexBenchmark
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIndexBenchmarkPlusColumn() As DataColumn
            Get
                Return Me.columnqIndexBenchmarkPlus
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultValue on the returned column fills this cell in rows created by NewRow. Rows
        ''' created before DefaultValue changes keep the value they already have.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyFlagColumn() As DataColumn
            Get
                Return Me.columnStampDutyFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicColumn() As DataColumn
            Get
                Return Me.columnIslamic
            End Get
        End Property
        
        ''' <summary>
        ''' When AllowDBNull is False on the returned column, adding a row whose cell here is null
        ''' raises NoNullAllowedException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValuationMethodColumn() As DataColumn
            Get
                Return Me.columnValuationMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FWDValuMethodColumn() As DataColumn
            Get
                Return Me.columnFWDValuMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCycleColumn() As DataColumn
            Get
                Return Me.columnFundCycle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qModalCodeColumn() As DataColumn
            Get
                Return Me.columnqModalCode
            End Get
        End Property
        
        ''' <summary>
        ''' Rows(i)(BondProcessColumn) and Rows(i) with the column's name read the same cell. The
        ''' string form searches Columns on every call, so in loops over many rows the column object
        ''' avoids that repeated search.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondProcessColumn() As DataColumn
            Get
                Return Me.columnBondProcess
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BondTrnMethodColumn() As DataColumn
            Get
                Return Me.columnBondTrnMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQTProcessColumn() As DataColumn
            Get
                Return Me.columnEQTProcess
            End Get
        End Property
        
        ''' <summary>
        ''' Removing this column from Columns detaches it, and its Table becomes Nothing. This
        ''' property still returns the detached object, and indexing a row with it then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtBnkAccColumn() As DataColumn
            Get
                Return Me.columnExtBnkAcc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayMgtFeeFlagColumn() As DataColumn
            Get
                Return Me.columnPayMgtFeeFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayOthFeeFlagColumn() As DataColumn
            Get
                Return Me.columnPayOthFeeFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HiddenName1Column() As DataColumn
            Get
                Return Me.columnHiddenName1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HiddenName2Column() As DataColumn
            Get
                Return Me.columnHiddenName2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HiddenAdd1Column() As DataColumn
            Get
                Return Me.columnHiddenAdd1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HiddenAdd2Column() As DataColumn
            Get
                Return Me.columnHiddenAdd2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HiddenAdd3Column() As DataColumn
            Get
                Return Me.columnHiddenAdd3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPCapSettLegColumn() As DataColumn
            Get
                Return Me.columnUPCapSettLeg
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpFlagColumn() As DataColumn
            Get
                Return Me.columnExpFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTExpFlagColumn() As DataColumn
            Get
                Return Me.columnGSTExpFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Select with a filter on this column's name returns a plain DataRow array. LINQ over the
        ''' table yields aaDORDAVIOFundCalsavoRow directly, without casts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MonitorFlagColumn() As DataColumn
            Get
                Return Me.columnMonitorFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RollEOYFlagColumn() As DataColumn
            Get
                Return Me.columnRollEOYFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SkipLimitCheckColumn() As DataColumn
            Get
                Return Me.columnSkipLimitCheck
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCountryIDColumn() As DataColumn
            Get
                Return Me.columnFundCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns copies of the changed rows in a new table, which has its own
        ''' DataColumn objects. This property of the original table cannot index rows of that copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxPriceRiseColumn() As DataColumn
            Get
                Return Me.columnMaxPriceRise
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxPriceFallColumn() As DataColumn
            Get
                Return Me.columnMaxPriceFall
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndInitOffPeriodColumn() As DataColumn
            Get
                Return Me.columnEndInitOffPeriod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InitOffPriceColumn() As DataColumn
            Get
                Return Me.columnInitOffPrice
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges on a row puts this column back to its Original value and drops any edit
        ''' since the last AcceptChanges. On an Added row it removes the row instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStrategyCodeColumn() As DataColumn
            Get
                Return Me.columnqStrategyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SkipAmortAccreColumn() As DataColumn
            Get
                Return Me.columnSkipAmortAccre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncPurificationFlagColumn() As DataColumn
            Get
                Return Me.columnIncPurificationFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Clone copies the schema without rows, and Copy copies both. Either way the new table
        ''' holds its own DataColumn objects, reached through its own properties and not through
        ''' this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPMultiClassTypeColumn() As DataColumn
            Get
                Return Me.columnUPMultiClassType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RiskFactorColumn() As DataColumn
            Get
                Return Me.columnRiskFactor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShadowFlagColumn() As DataColumn
            Get
                Return Me.columnShadowFlag
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies a row from another table by matching column names. A value reaches this
        ''' column only if the source row's table has a column with the same ColumnName.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MirrorMstFundColumn() As DataColumn
            Get
                Return Me.columnMirrorMstFund
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
