' Defines a typed table nested in the DsProGenBo dataset whose rows hold nineteen named columns:
' fifteen strings, three Decimal amounts (Units, Cost, Value) and one Date (CloseDate). On a new
' table, InitClass builds the columns and sets length limits on every string column. When the
' columns already exist, as after deserialization or Clone, InitVars instead rebinds the private
' column fields by name. Rows are made through NewRow, which routes to NewRowFromBuilder so each
' row is an sp_AccountViewListingRow, and they are added or removed through the Rows collection.
' Each base row event is passed on to a matching typed event that carries the typed row and its
' action.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AccountViewListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccountViewListingRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, read by the typed ...Column properties;
            ''' InitClass sets them when it creates the columns, and InitVars sets them by looking
            ''' up existing columns by name, so each field is Nothing until one of the two has run.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnAgentCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnits As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnValue As Global.System.Data.DataColumn
            
            Private columnCloseDate As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnPrincipal As Global.System.Data.DataColumn
            
            Private columnPrincipalType As Global.System.Data.DataColumn
            
            Private columnFirstname As Global.System.Data.DataColumn
            
            Private columnSurname As Global.System.Data.DataColumn
            
            Private columnOthername As Global.System.Data.DataColumn
            
            Private columnTel As Global.System.Data.DataColumn
            
            Private columnEmail As Global.System.Data.DataColumn
            
            Private columnMailingAddress As Global.System.Data.DataColumn
            
            Private columnOriCode As Global.System.Data.DataColumn
            
            Private columnAccountCAT As Global.System.Data.DataColumn
            
            Private columntagID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' A public new table builds its own schema: the name is set first, then the
                ' columns are created inside a BeginInit/EndInit pair so the table is in an
                ' initializing state while they are added.
                MyBase.New
                Me.TableName = "sp_AccountViewListing"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Builds a table that takes its settings from another table but creates no columns
                ' here, so the column fields stay Nothing until InitVars is called once columns
                ' exist.
                MyBase.New
                Me.TableName = table.TableName
                ' The table passed in must belong to a DataSet, because each test below reads
                ' table.DataSet; a setting is copied only when it differs from the DataSet's own
                ' value, so matching values stay inherited rather than set explicitly on this
                ' table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names (for example "en-US" against
                ' "en-US"), not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level counterpart to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base serialization constructor restores the columns and rows from the
                ' stream, so InitVars only has to bind the cached fields to those restored columns
                ' by name rather than create them again.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Column properties return the cached DataColumn objects, so callers can index
                    ' a row by column object instead of by a name string that could be mistyped.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrincipal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrincipalType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FirstnameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFirstname
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSurname
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthernameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthername
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMailingAddress
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOriCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountCATColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccountCAT
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property tagIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columntagID
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids; the value is the raw Rows.Count, so rows marked
            ''' Deleted but not yet accepted are still counted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountViewListingRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table an sp_AccountViewListingRow; an index outside 0 to Count-1 throws from
                    ' the Rows indexer.
                    Return CType(Me.Rows(index),sp_AccountViewListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base DataTable row events; they are raised only
            ''' from the OnRow overrides below, after the base event has fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowChanging As sp_AccountViewListingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowChanged As sp_AccountViewListingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowDeleting As sp_AccountViewListingRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_AccountViewListingRowDeleted As sp_AccountViewListingRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                ' The row must come from this table's NewRow or Newsp_AccountViewListingRow and
                ' must not already be in a table; adding it raises the changing and changed events
                ' with the Add action.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountViewListingRow(ByVal qFundCode As String, ByVal AgentCode As String, ByVal qStockCode As String, ByVal Units As Decimal, ByVal Cost As Decimal, ByVal Value As Decimal, ByVal CloseDate As Date, ByVal FundName As String, ByVal Principal As String, ByVal PrincipalType As String, ByVal Firstname As String, ByVal Surname As String, ByVal Othername As String, ByVal Tel As String, ByVal Email As String, ByVal MailingAddress As String, ByVal OriCode As String, ByVal AccountCAT As String, ByVal tagID As String) As sp_AccountViewListingRow
                ' The values are applied positionally, so the array order must match the column
                ' order set in InitClass: for example Units is the fourth value and lands in
                ' column index 3, and tagID is the nineteenth, landing in index 18.
                Dim rowsp_AccountViewListingRow As sp_AccountViewListingRow = CType(Me.NewRow,sp_AccountViewListingRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, AgentCode, qStockCode, Units, Cost, Value, CloseDate, FundName, Principal, PrincipalType, Firstname, Surname, Othername, Tel, Email, MailingAddress, OriCode, AccountCAT, tagID}
                ' Assigning ItemArray checks each value against its column; a string longer than
                ' that column's MaxLength, such as a 16-character qFundCode against the limit of
                ' 15, throws here and leaves the table without the new row.
                rowsp_AccountViewListingRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so handlers of the changing and
                ' changed events see a fully filled row.
                Me.Rows.Add(rowsp_AccountViewListingRow)
                Return rowsp_AccountViewListingRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance of this type obtained from
                ' CreateInstance, without rows.
                Dim cln As sp_AccountViewListingDataTable = CType(MyBase.Clone,sp_AccountViewListingDataTable)
                ' Rebinds the clone's column fields by name to the clone's own Columns collection,
                ' so its typed properties point at its columns and not at this table's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a fresh table of the same type,
                ' for example during Clone, so the result is this typed class and not a plain
                ' DataTable.
                Return New sp_AccountViewListingDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name; if a column with that name is absent, the
                ' indexer yields Nothing and the matching typed property then returns Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order as the parameters of the value-based
                ' Addsp_AccountViewListingRow, which relies on that order when it sets ItemArray;
                ' reordering these lines without reordering that array would put values into the
                ' wrong columns.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                ' Units, Cost and Value are typed Decimal and CloseDate is typed Date; every other
                ' column holds String, and all use MappingType.Element so each value is written as
                ' a child element in XML.
                Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost)
                Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValue)
                Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipal)
                Me.columnPrincipalType = New Global.System.Data.DataColumn("PrincipalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipalType)
                Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFirstname)
                Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSurname)
                Me.columnOthername = New Global.System.Data.DataColumn("Othername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthername)
                Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailingAddress)
                Me.columnOriCode = New Global.System.Data.DataColumn("OriCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriCode)
                Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columntagID = New Global.System.Data.DataColumn("tagID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntagID)
                ' MaxLength is set only on the String columns; assigning a longer string to one of
                ' them throws, as with a 9-character AccountCAT against its limit of 8.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountViewListingRow() As sp_AccountViewListingRow
                ' Returns a detached row with this table's schema; it is not part of the table
                ' until it is passed to Addsp_AccountViewListingRow or to Rows.Add.
                Return CType(Me.NewRow,sp_AccountViewListingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this to make each row object, which is why every row in
                ' this table can be cast to sp_AccountViewListingRow.
                Return New sp_AccountViewListingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it needs a
                ' row type, such as when building row arrays.
                Return GetType(sp_AccountViewListingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain DataTable RowChanged subscribers are
                ' notified before the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached, so the typed
                ' event arguments are built only when a handler is listening.
                If (Not (Me.sp_AccountViewListingRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowChanged(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The changing notification fires before the change is committed, so an exception
                ' thrown by a handler here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccountViewListingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowChanging(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time of the deleted notification the row is already in the Deleted state,
                ' so handlers reading its current values get an exception and must read the
                ' Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccountViewListingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowDeleted(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The deleting notification fires while the row's values are still readable, the
                ' last point where a handler can inspect them normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccountViewListingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowDeleting(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                ' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves
                ' the collection entirely instead of staying behind marked Deleted for a later
                ' update; the deleting and deleted events fire along the way.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
