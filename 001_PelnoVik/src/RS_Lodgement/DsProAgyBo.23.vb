' Defines a strongly typed table inside the DsProAgyBo DataSet that holds one row per transaction:
' text codes, an accounting date and month, a currency, several decimal amounts and a reversal
' flag. When the table is built directly, the public constructor calls InitClass once to create
' the columns and the primary key. Cloning and deserialization instead call InitVars, which looks
' the existing columns up by name and stores them in the cached fields that the typed accessors
' return. Rows come in through the Add overloads and are found through the qEventTrxID key. The
' row-change overrides pass each change to the base handlers first and then raise a matching typed
' event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AgentTransbyCloseDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of AgentTransbyCloseDateRow)
        
        ''' <summary>
        ''' The cached column references below are assigned either by InitClass, which creates the
        ''' columns, or by InitVars, which finds them by name. Every typed accessor property returns
        ''' one of these fields, so they stay Nothing until one of those two methods has run.
        ''' </summary>
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the accounting month as an Integer. InitClass marks this column ReadOnly and
        ''' leaves it nullable.
        ''' </summary>
        Private columnAccMonth As Global.System.Data.DataColumn
        
        Private columnFundCode As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnGrossProceed As Global.System.Data.DataColumn
        
        Private columnSalesCharge As Global.System.Data.DataColumn
        
        Private columnOtherFee As Global.System.Data.DataColumn
        
        Private columnServiceFee As Global.System.Data.DataColumn
        
        Private columnTotalComm As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Like AccMonth, InitClass marks this decimal column ReadOnly and leaves it nullable. All
        ''' the other amount columns are set to reject DBNull.
        ''' </summary>
        Private columnNetProceed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Stored as Short, not Boolean, so a row holds a small numeric code rather than true or
        ''' false.
        ''' </summary>
        Private columnReversalFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone table with the fixed name "AgentTransbyCloseDate" and creates the
        ''' full column schema and primary key through InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AgentTransbyCloseDate"
            ' InitClass runs between BeginInit and EndInit, so the columns and the key constraint
            ' are added while the table is in its initialization phase.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns and does not
        ''' bind the column fields, so InitVars must follow before the typed accessors are used. The
        ''' source table must belong to a DataSet, because each comparison below reads
        ''' table.DataSet, which throws when it is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's value. A setting
            ' left alone keeps following the DataSet, while one copied here becomes set explicitly
            ' on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart to compare against, so
            ' they are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used on deserialization. The base constructor restores the columns and rows from the
        ''' stream, and InitClass is not run on this path, so InitVars must look the restored
        ''' columns up by name to fill the cached fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor below returns the cached field without looking anything up, so it
        ''' reflects whichever column object InitClass or InitVars last stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same value as Rows.Count. The Browsable(false) attribute hides it from
        ''' designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Takes a zero-based position in Rows, and an index outside the row range throws from the
        ''' Rows collection. The cast succeeds because NewRowFromBuilder makes every row of this
        ''' table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AgentTransbyCloseDateRow
            Get
                Return CType(Me.Rows(index),AgentTransbyCloseDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, always after the base
        ''' DataTable handlers have run for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AgentTransbyCloseDateRowChanging As AgentTransbyCloseDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AgentTransbyCloseDateRowChanged As AgentTransbyCloseDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AgentTransbyCloseDateRowDeleting As AgentTransbyCloseDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AgentTransbyCloseDateRowDeleted As AgentTransbyCloseDateRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, normally one made by NewAgentTransbyCloseDateRow. A row
        ''' that belongs to another table is rejected by Rows.Add. A duplicate qEventTrxID, or
        ''' DBNull in a non-nullable column, fails the key and null constraints and throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAgentTransbyCloseDateRow(ByVal row As AgentTransbyCloseDateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call and returns it. Because each argument is a
        ''' value type or a string, every column gets an explicit value, including the two ReadOnly
        ''' columns AccMonth and NetProceed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAgentTransbyCloseDateRow( _
                    ByVal qEventTrxID As String,  _
                    ByVal qAgentCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal AccMonth As Integer,  _
                    ByVal FundCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal AccDate As Date,  _
                    ByVal Currency As String,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal SalesCharge As Decimal,  _
                    ByVal OtherFee As Decimal,  _
                    ByVal ServiceFee As Decimal,  _
                    ByVal TotalComm As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal ReversalFlag As Short) As AgentTransbyCloseDateRow
            Dim rowAgentTransbyCloseDateRow As AgentTransbyCloseDateRow = CType(Me.NewRow,AgentTransbyCloseDateRow)
            ' The array order must match the column order in InitClass exactly, because ItemArray
            ' assigns by position. For example, swapping FundCode and qTrnCode here would put a
            ' fund code into the two-character qTrnCode column, and MaxLength would then reject
            ' any code longer than 2.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qAgentCode, qProductType, AccMonth, FundCode, qTrnCode, AccDate, Currency, GrossProceed, SalesCharge, OtherFee, ServiceFee, TotalComm, NetProceed, ReversalFlag}
            rowAgentTransbyCloseDateRow.ItemArray = columnValuesArray
            ' The row is validated against the primary key and the null and length rules only when
            ' it is attached here. A second call with the same qEventTrxID therefore throws and
            ' leaves the table unchanged.
            Me.Rows.Add(rowAgentTransbyCloseDateRow)
            Return rowAgentTransbyCloseDateRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which the UniqueConstraint in InitClass places on
        ''' qEventTrxID. It returns Nothing when no row matches, so callers must check the result
        ''' before using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As AgentTransbyCloseDateRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),AgentTransbyCloseDateRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies only the schema, not the rows. InitVars then rebinds the cached
        ''' fields to the copy's own columns by name, so the clone's typed accessors do not point
        ''' back at the original table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AgentTransbyCloseDateDataTable = CType(MyBase.Clone,AgentTransbyCloseDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table of the same kind, as Clone
        ''' does, so copies come out as this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AgentTransbyCloseDateDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by its name in the current Columns collection. A name that is not
        ''' found leaves its field Nothing instead of throwing, so renaming a column in InitClass
        ''' without renaming it here would leave that accessor empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnAccMonth = MyBase.Columns("AccMonth")
            Me.columnFundCode = MyBase.Columns("FundCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnSalesCharge = MyBase.Columns("SalesCharge")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnServiceFee = MyBase.Columns("ServiceFee")
            Me.columnTotalComm = MyBase.Columns("TotalComm")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
        End Sub
        
        ''' <summary>
        ''' Builds the schema in a fixed order that the ItemArray in the field-by-field Add overload
        ''' depends on. All columns are mapped as XML elements and have no expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnAccMonth = New Global.System.Data.DataColumn("AccMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccMonth)
            Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnSalesCharge = New Global.System.Data.DataColumn("SalesCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesCharge)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            Me.columnTotalComm = New Global.System.Data.DataColumn("TotalComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComm)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            ' The last constructor argument, true, makes this unique constraint the table's
            ' primary key. That is what lets Rows.Find in FindByqEventTrxID work. The separate
            ' Unique and AllowDBNull settings that follow also require every key value to be
            ' present and distinct.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' Values longer than 19 characters are rejected when they are assigned. A 20-character
            ' ID throws, while a 19-character ID is accepted.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqProductType.AllowDBNull = false
            ' qProductType and Currency accept at most 3 characters and qTrnCode at most 2, so
            ' wider codes from a data source must be shortened before they are loaded.
            Me.columnqProductType.MaxLength = 3
            ' AccMonth is marked ReadOnly and, unlike most columns, is left nullable because
            ' AllowDBNull is not set to false.
            Me.columnAccMonth.ReadOnly = true
            Me.columnFundCode.AllowDBNull = false
            Me.columnFundCode.MaxLength = 15
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnAccDate.AllowDBNull = false
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnSalesCharge.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnServiceFee.AllowDBNull = false
            Me.columnTotalComm.AllowDBNull = false
            ' NetProceed gets the same ReadOnly-and-nullable treatment as AccMonth. Every other
            ' decimal amount here refuses DBNull.
            Me.columnNetProceed.ReadOnly = true
            Me.columnReversalFlag.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. The row is not part of the table, and
        ''' no constraints are checked, until it is passed to AddAgentTransbyCloseDateRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAgentTransbyCloseDateRow() As AgentTransbyCloseDateRow
            Return CType(Me.NewRow,AgentTransbyCloseDateRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this for every row it creates, which is why the casts to the typed
        ''' row class elsewhere in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AgentTransbyCloseDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, so that type matches the rows that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AgentTransbyCloseDateRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, and the typed event is raised only when a handler is
        ''' attached. Because of this check, the typed event arguments are not created when nobody
        ''' is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AgentTransbyCloseDateRowChangedEvent) Is Nothing) Then
                RaiseEvent AgentTransbyCloseDateRowChanged(Me, New AgentTransbyCloseDateRowChangeEvent(CType(e.Row,AgentTransbyCloseDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern for the changing phase. This event is raised before the change
        ''' is committed, while the Changed event follows after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AgentTransbyCloseDateRowChangingEvent) Is Nothing) Then
                RaiseEvent AgentTransbyCloseDateRowChanging(Me, New AgentTransbyCloseDateRowChangeEvent(CType(e.Row,AgentTransbyCloseDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes deletions on in the same order as the other overrides: the base handler first,
        ''' then the typed event with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AgentTransbyCloseDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent AgentTransbyCloseDateRowDeleted(Me, New AgentTransbyCloseDateRowChangeEvent(CType(e.Row,AgentTransbyCloseDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the deletion is still pending, before the Deleted event for the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AgentTransbyCloseDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent AgentTransbyCloseDateRowDeleting(Me, New AgentTransbyCloseDateRowChangeEvent(CType(e.Row,AgentTransbyCloseDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows, so it no longer counts in Count and can no longer be found by
        ''' FindByqEventTrxID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAgentTransbyCloseDateRow(ByVal row As AgentTransbyCloseDateRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
