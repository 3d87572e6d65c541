' Defines a strongly typed DataTable, nested inside the DsProGenBo DataSet, for account listing
' rows with nineteen columns: fund, agent and stock codes, decimal units, cost and value, a close
' date, and the holder's name and contact fields. The public constructor builds the schema through
' InitClass. The deserialization constructor and Clone rebind the cached column fields through
' InitVars instead, because their columns already exist. Rows come from NewRow, which the base
' class routes through NewRowFromBuilder so that every row is an sp_AccountViewListingRow. The
' base row-change notifications are re-raised as typed events carrying that row type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AccountViewListingDataTable
            Inherits TypedTableBase(Of sp_AccountViewListingRow)
            
            ''' <summary>
            ''' Cached column references shared by every typed property below. InitClass sets them
            ''' when it creates the schema, and InitVars sets them when the columns already exist.
            ''' Until one of those runs they are Nothing, and so are the matching Column properties.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnAgentCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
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
            
            Private columntagID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The base constructor leaves the table with no columns, so the schema must be
                ' built here before any row is created.
                MyBase.New
                ' The name is set before the columns are added, so the table is identified by its
                ' stored procedure name for XML output and for lookups in the owning DataSet.
                Me.TableName = "sp_AccountViewListing"
                ' BeginInit and EndInit bracket the column setup, so the table is treated as
                ' initializing until all nineteen columns and their length limits are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Only table-level settings are copied from the source. This constructor adds no
                ' columns and leaves the column fields unset. The source table must belong to a
                ' DataSet, because the comparisons below read table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source differs
                ' from its own DataSet. Where they match, this table keeps inheriting those values
                ' instead of pinning them explicitly.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two culture objects with the
                ' same name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart, so they are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base serialization constructor restores the columns from the serialized
                ' schema. InitVars then points the cached fields at those restored columns by
                ' name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached DataColumn. Callers can use it for
            ''' expressions, sorting or indexed row access without repeating the column name as a
            ''' string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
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
                    ' Rows.Count also includes rows marked Deleted that have not been accepted
                    ' yet, so this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountViewListingRow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table an
                    ' sp_AccountViewListingRow. An index outside 0 to Count minus 1 throws from
                    ' the Rows collection.
                    Return CType(Me.Rows(index),sp_AccountViewListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are raised only from the overridden On methods below, after the
            ''' base class has raised its untyped equivalents.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowChanging As sp_AccountViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowChanged As sp_AccountViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowDeleting As sp_AccountViewListingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowDeleted As sp_AccountViewListingRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have come from this table's NewRow or Newsp_AccountViewListingRow and
            ''' must not already be attached. Otherwise Rows.Add rejects it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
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
                ' NewRow gives a detached row with every column empty. It is added to Rows only
                ' after all values are assigned, so the change events see the completed row.
                Dim rowsp_AccountViewListingRow As sp_AccountViewListingRow = CType(Me.NewRow,sp_AccountViewListingRow)
                ' The array order must match the column order created in InitClass, because
                ' ItemArray assigns by position. For example, Units is element 3 and lands in the
                ' fourth column, Units. Reordering either list would shift values into the wrong
                ' columns or fail the type conversion.
                Dim columnValuesArray() As Object = New Object() {qFundCode, AgentCode, qStockCode, Units, Cost, Value, CloseDate, FundName, Principal, PrincipalType, Firstname, Surname, Othername, Tel, Email, MailingAddress, OriCode, AccountCAT, tagID}
                ' Assigning ItemArray applies each column's type and MaxLength. A qFundCode longer
                ' than 15 characters or a tagID longer than 200 throws here, before the row is
                ' added. Because Units, Cost, Value and CloseDate are non-nullable parameters,
                ' this overload cannot leave those columns empty.
                rowsp_AccountViewListingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccountViewListingRow)
                Return rowsp_AccountViewListingRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without rows into an instance made by
                ' CreateInstance. InitVars is then needed so the clone's Column properties refer
                ' to the clone's own columns rather than staying unset.
                Dim cln As sp_AccountViewListingDataTable = CType(MyBase.Clone,sp_AccountViewListingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, such
                ' as during Clone or Copy. Returning this subclass keeps the copy strongly typed.
                Return New sp_AccountViewListingDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name not present in Columns gives Nothing, so a
                ' deserialized schema missing a column leaves that property Nothing instead of
                ' throwing here.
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
                ' The order of these Add calls fixes the column ordinals that the ItemArray in
                ' Addsp_AccountViewListingRow depends on. None of the columns has an expression,
                ' and MappingType.Element writes each value as a child element in XML output.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAgentCode = New DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' Units, Cost and Value are Decimal and CloseDate is Date. No MaxLength or default
                ' is set for them, and they start as DBNull on a new row.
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
                ' Only the string columns get length limits, and each limit is enforced whenever a
                ' value is assigned to that column. For example, AccountCAT rejects anything over
                ' 8 characters and FundName anything over 350.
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
                ' The returned row is detached. It is not counted by Count or reachable through
                ' Item until it is passed to Addsp_AccountViewListingRow.
                Return CType(Me.NewRow,sp_AccountViewListingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this factory internally. It is the only reason the casts in Item,
                ' NewRow callers and the event overrides always succeed.
                Return New sp_AccountViewListingRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it creates arrays of rows, for example in
                ' Select, so those results can be cast to the typed row.
                Return GetType(sp_AccountViewListingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed ones. The Nothing check avoids building the typed event arguments
                ' when no one is listening. e.Action tells handlers whether the row was added,
                ' changed, committed or rolled back.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_AccountViewListingRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowChanged(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The RowChanging event fires before the proposed values are stored. A typed
                ' handler here sees the same row and action as the untyped handlers that the base
                ' call notified first.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccountViewListingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowChanging(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' After deletion the row is in the Deleted state. A typed handler that reads its
                ' current column values gets an exception and must ask for the original version
                ' instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccountViewListingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowDeleted(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its current values, so this is the last
                ' point where a handler can read them normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccountViewListingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowDeleting(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted. No pending
                ' deletion is left behind for later change tracking, unlike calling Delete on the
                ' row.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
