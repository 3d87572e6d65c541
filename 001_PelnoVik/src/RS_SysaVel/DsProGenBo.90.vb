' Defines a strongly typed in-memory table of account listing rows, nested in the DsProGenBo data
' set. It has nineteen columns: fund, agent and stock codes, Decimal units, cost and value, a
' close date, and name, contact and category text. The public constructor builds the schema
' through InitClass, while cloning and deserialization use InitVars to point the cached column
' fields at columns found by name. Rows enter through Addsp_AccountViewListingRow, either as a
' prepared row or as nineteen values in the column order InitClass creates, and leave through
' Removesp_AccountViewListingRow. Each row change or deletion first runs the standard DataTable
' event and then raises a matching typed event that carries the typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <Serializable(),  _
         XmlSchemaProvider("GetTypedTableSchema")>  _
        Partial Public Class sp_AccountViewListingDataTable
            Inherits TypedTableBase(Of sp_AccountViewListingRow)
            
            ''' <summary>
            ''' Cached reference to the qFundCode column. This field and the eighteen column fields
            ''' that follow are set by InitClass for a new table or by InitVars after cloning or
            ''' deserialization, and they stay Nothing until one of those runs.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnAgentCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' Units, Cost and Value are the only Decimal columns and CloseDate is the only Date
            ''' column; every other column field here refers to a String column with a MaxLength set
            ''' in InitClass.
            ''' </summary>
            Private columnUnits As DataColumn
            
            Private columnCost As DataColumn
            
            Private columnValue As DataColumn
            
            Private columnCloseDate As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnPrincipal As DataColumn
            
            Private columnPrincipalType As DataColumn
            
            Private columnFirstname As DataColumn
            
            Private columnSurname As DataColumn
            
            Private columnOthername As DataColumn
            
            Private columnTel As DataColumn
            
            Private columnEmail As DataColumn
            
            Private columnMailingAddress As DataColumn
            
            Private columnOriCode As DataColumn
            
            Private columnAccountCAT As DataColumn
            
            ''' <summary>
            ''' tagID is the last column added, so it sits at index 18 in a row's ItemArray.
            ''' </summary>
            Private columntagID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before the columns are built, so the schema carries it from the
                ' start; it identifies the table inside its DataSet and in XML output.
                Me.TableName = "sp_AccountViewListing"
                ' BeginInit and EndInit bracket InitClass so the column setup is treated as one
                ' initialization step, with deferred initialization work applied when EndInit
                ' runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings from an existing table. No columns are created
                ' and InitVars is not called, so the typed column properties return Nothing until
                ' columns exist and InitVars binds them.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' differs from its own DataSet. For example, a source with CaseSensitive True
                ' inside a DataSet with False is copied, while one that matches its DataSet is
                ' skipped. Each test reads table.DataSet, so the source table must belong to a
                ' DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, such as en-US against en-GB, so two
                ' separate culture objects for the same culture count as equal and nothing is
                ' copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied with no comparison against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores schema and rows from the serialized data.
                ' InitClass does not run on this path, so InitVars binds the column fields to
                ' those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns the cached column, which lets callers index rows or build
                    ' expressions without repeating the column name; it returns Nothing if neither
                    ' InitClass nor InitVars has run.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As DataColumn
                Get
                    Return Me.columnValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalColumn() As DataColumn
                Get
                    Return Me.columnPrincipal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalTypeColumn() As DataColumn
                Get
                    Return Me.columnPrincipalType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FirstnameColumn() As DataColumn
                Get
                    Return Me.columnFirstname
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SurnameColumn() As DataColumn
                Get
                    Return Me.columnSurname
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthernameColumn() As DataColumn
                Get
                    Return Me.columnOthername
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TelColumn() As DataColumn
                Get
                    Return Me.columnTel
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
            Public ReadOnly Property MailingAddressColumn() As DataColumn
                Get
                    Return Me.columnMailingAddress
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriCodeColumn() As DataColumn
                Get
                    Return Me.columnOriCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountCATColumn() As DataColumn
                Get
                    Return Me.columnAccountCAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property tagIDColumn() As DataColumn
                Get
                    Return Me.columntagID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted. Browsable(false) keeps it out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountViewListingRow
                Get
                    ' Casts the row at the index to the typed row. The cast holds because
                    ' NewRowFromBuilder makes every row of this table the typed class. An index
                    ' outside 0 to Count minus 1 throws from Rows.
                    Return CType(Me.Rows(index),sp_AccountViewListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging with the typed row and the action, after the standard
            ''' RowChanging event; the three events that follow are raised the same way from their
            ''' own overrides.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowChanging As sp_AccountViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowChanged As sp_AccountViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowDeleting As sp_AccountViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowDeleted As sp_AccountViewListingRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                ' Adds a row obtained from Newsp_AccountViewListingRow. Rows.Add throws if the row
                ' already belongs to a table; otherwise it raises the changing and changed events
                ' with action Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountViewListingRow( _
                        ByVal qFundCode As String,  _
                        ByVal AgentCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal Units As Decimal,  _
                        ByVal Cost As Decimal,  _
                        ByVal Value As Decimal,  _
                        ByVal CloseDate As Date,  _
                        ByVal FundName As String,  _
                        ByVal Principal As String,  _
                        ByVal PrincipalType As String,  _
                        ByVal Firstname As String,  _
                        ByVal Surname As String,  _
                        ByVal Othername As String,  _
                        ByVal Tel As String,  _
                        ByVal Email As String,  _
                        ByVal MailingAddress As String,  _
                        ByVal OriCode As String,  _
                        ByVal AccountCAT As String,  _
                        ByVal tagID As String) As sp_AccountViewListingRow
                ' NewRow returns a detached typed row holding the column defaults; it does not
                ' count toward Count until it is added below.
                Dim row As sp_AccountViewListingRow = CType(Me.NewRow,sp_AccountViewListingRow)
                ' Values map to columns by position, so this array order must match the order in
                ' which InitClass adds the columns: qFundCode is index 0, Units 3, CloseDate 6 and
                ' tagID 18. Units, Cost, Value and CloseDate arrive as non-nullable Decimal and
                ' Date, so this overload cannot leave them as DBNull.
                Dim columnValuesArray() As Object = New Object() {qFundCode, AgentCode, qStockCode, Units, Cost, Value, CloseDate, FundName, Principal, PrincipalType, Firstname, Surname, Othername, Tel, Email, MailingAddress, OriCode, AccountCAT, tagID}
                ' Assigning ItemArray checks each value against its column, so a string longer
                ' than its MaxLength throws before the row is added. For example, a nine-character
                ' AccountCAT is rejected because its limit is 8.
                row.ItemArray = columnValuesArray
                ' Adding makes the row visible through Count and Item and raises the changing and
                ' changed events; the row is returned so callers can keep working with it.
                Me.Rows.Add(row)
                Return row
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance and copies the schema but
                ' not the rows. InitVars then binds the copy's column fields by name to the
                ' columns the copy actually holds.
                Dim cln As sp_AccountViewListingDataTable = CType(MyBase.Clone,sp_AccountViewListingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone create this typed table instead of a plain
                ' DataTable, which keeps the cast in Clone valid.
                Return New sp_AccountViewListingDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name and returns Nothing when no column has that name. Every
                ' name here must match the name given in InitClass, or the matching typed column
                ' property will return Nothing.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnValue = MyBase.Columns("Value")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnPrincipal = MyBase.Columns("Principal")
                Me.columnPrincipalType = MyBase.Columns("PrincipalType")
                Me.columnFirstname = MyBase.Columns("Firstname")
                Me.columnSurname = MyBase.Columns("Surname")
                Me.columnOthername = MyBase.Columns("Othername")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnMailingAddress = MyBase.Columns("MailingAddress")
                Me.columnOriCode = MyBase.Columns("OriCode")
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columntagID = MyBase.Columns("tagID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls sets each column's ordinal, and the value array in
                ' Addsp_AccountViewListingRow depends on it. Every column has no expression and
                ' maps to an XML element.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAgentCode = New DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' Units, Cost, Value and CloseDate receive no MaxLength below because MaxLength
                ' applies only to text columns.
                Me.columnUnits = New DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnCost = New DataColumn("Cost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnValue = New DataColumn("Value", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValue)
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnPrincipal = New DataColumn("Principal", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipal)
                Me.columnPrincipalType = New DataColumn("PrincipalType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipalType)
                Me.columnFirstname = New DataColumn("Firstname", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFirstname)
                Me.columnSurname = New DataColumn("Surname", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSurname)
                Me.columnOthername = New DataColumn("Othername", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthername)
                Me.columnTel = New DataColumn("Tel", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnEmail = New DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnMailingAddress = New DataColumn("MailingAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingAddress)
                Me.columnOriCode = New DataColumn("OriCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriCode)
                Me.columnAccountCAT = New DataColumn("AccountCAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columntagID = New DataColumn("tagID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntagID)
                ' Length limits, in characters, for each String column, enforced whenever a value
                ' is assigned. For example, a 16-character Tel fails against its limit of 15.
                ' FundName and Firstname allow the most, at 350.
                Me.columnqFundCode.MaxLength = 15
                Me.columnAgentCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnFundName.MaxLength = 350
                Me.columnPrincipal.MaxLength = 15
                Me.columnPrincipalType.MaxLength = 35
                Me.columnFirstname.MaxLength = 350
                Me.columnSurname.MaxLength = 50
                Me.columnOthername.MaxLength = 50
                Me.columnTel.MaxLength = 15
                Me.columnEmail.MaxLength = 128
                Me.columnMailingAddress.MaxLength = 150
                Me.columnOriCode.MaxLength = 20
                Me.columnAccountCAT.MaxLength = 8
                Me.columntagID.MaxLength = 200
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountViewListingRow() As sp_AccountViewListingRow
                ' Returns a detached row with column defaults; it is not part of the table until
                ' it is passed to Addsp_AccountViewListingRow.
                Return CType(Me.NewRow,sp_AccountViewListingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, so every row the table creates is the typed row
                ' class; that is what lets the CType casts in this class succeed.
                Return New sp_AccountViewListingRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type the table holds, for the places where it
                ' needs that type, such as building row arrays.
                Return GetType(sp_AccountViewListingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call fires the standard RowChanged event first, so untyped handlers run
                ' before typed ones. e.Action tells handlers whether the row was added, changed,
                ' committed or rolled back.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_AccountViewListingRowChanged(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied. An exception thrown by a standard or typed
                ' handler propagates to the code that started the change.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_AccountViewListingRowChanging(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After a delete, the row's current values can no longer be read. Handlers that
                ' need the data must use DataRowVersion.Original, which exists only for rows that
                ' had been accepted before the deletion.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_AccountViewListingRowDeleted(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row still holds its current values, so handlers that need the
                ' data should read it here rather than in the Deleted event.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_AccountViewListingRowDeleting(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                ' Removes the row from the collection at once rather than marking it Deleted, so
                ' no pending deletion is left for change tracking. Use the row's Delete method
                ' when the removal has to be recorded.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
