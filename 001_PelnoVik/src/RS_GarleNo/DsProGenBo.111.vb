' Defines typed tables nested in the DsProGenBo dataset: a table of account listing rows with
' eighteen typed columns, and the constructors and column fields of a client listing table.
' InitClass creates and adds the columns and keeps each one in a field, and InitVars re-reads
' those fields by column name whenever the columns reach the table another way, such as
' deserialization or cloning. Rows come from NewRowFromBuilder, so every row in the table is the
' typed row class. Row changes first run the base DataTable handling and then raise the typed
' events. GetTypedTableSchema describes the table for XML serialization and adds the dataset
' schema to the schema set unless its comparison loop finds a byte-identical copy already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_AccountViewListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AccountViewListingRow)
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor rebuilds the columns from the
            ''' SerializationInfo without calling InitClass, so InitVars must run next to point the
            ''' cached column fields at them. Without it, every typed column accessor would return
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each typed column accessor from here down to AccountCATColumn returns the field that
            ''' InitClass or InitVars set, so there is no lookup by name on each call. Before either
            ''' of those has run, the accessor returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' Same value as Rows.Count, so rows marked Deleted but not yet accepted are still
            ''' counted. Browsable(false) keeps the property out of designer property grids.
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
            ''' Passes the index straight to Rows, which throws for an index outside 0 to Count - 1.
            ''' The cast always succeeds because NewRowFromBuilder makes every row in this table the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountViewListingRow
                Get
                    Return CType(Me.Rows(index),sp_AccountViewListingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must come from this table's NewRow or Newsp_AccountViewListingRow, and must
            ''' not already be attached. Otherwise Rows.Add throws. Adding raises RowChanging and
            ''' RowChanged with the Add action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call and returns it so the caller can keep working with
            ''' it. Arguments map to columns by position, not by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_AccountViewListingRow(ByVal qFundCode As String, ByVal AgentCode As String, ByVal qStockCode As String, ByVal Units As Decimal, ByVal Cost As Decimal, ByVal Value As Decimal, ByVal CloseDate As Date, ByVal FundName As String, ByVal Principal As String, ByVal PrincipalType As String, ByVal Firstname As String, ByVal Surname As String, ByVal Othername As String, ByVal Tel As String, ByVal Email As String, ByVal MailingAddress As String, ByVal OriCode As String, ByVal AccountCAT As String) As sp_AccountViewListingRow
                Dim rowsp_AccountViewListingRow As sp_AccountViewListingRow = CType(Me.NewRow,sp_AccountViewListingRow)
                ' The array order must match the order in which InitClass adds the columns. For
                ' example, element 3 (Units) lands in the fourth column, which is Decimal. If the
                ' columns were reordered, a String could land in a Decimal column and the
                ' conversion would fail while the ItemArray is set.
                Dim columnValuesArray() As Object = New Object() {qFundCode, AgentCode, qStockCode, Units, Cost, Value, CloseDate, FundName, Principal, PrincipalType, Firstname, Surname, Othername, Tel, Email, MailingAddress, OriCode, AccountCAT}
                ' Setting ItemArray on the detached row checks each value against its column's
                ' type and MaxLength before the row joins the table, so a bad value throws before
                ' anything is added.
                rowsp_AccountViewListingRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_AccountViewListingRow)
                Return rowsp_AccountViewListingRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies only the schema, not the rows. InitVars then rebinds the
                ' clone's column fields by name to the columns in the clone's own collection, so
                ' its typed accessors do not refer to this table's columns.
                Dim cln As sp_AccountViewListingDataTable = CType(MyBase.Clone,sp_AccountViewListingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base cloning and copying code calls this to get a new instance of the typed
                ' table rather than a plain DataTable. It runs the public constructor, which sets
                ' TableName and calls InitClass.
                Return New sp_AccountViewListingDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls sets each column's ordinal, which the value-list
                ' Addsp_AccountViewListingRow overload relies on. Every column maps as an XML
                ' element, has no expression, and allows DBNull because AllowDBNull is left at its
                ' default.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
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
                ' Limits are set only on the String columns. Units, Cost, Value and CloseDate have
                ' none. Storing a longer string, for example a 16-character qFundCode against the
                ' limit of 15, throws when the value is set rather than truncating it.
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
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_AccountViewListingRow() As sp_AccountViewListingRow
                ' Returns a detached row that has this table's schema and default values. It is
                ' not part of Rows until it is passed to Addsp_AccountViewListingRow.
                Return CType(Me.NewRow,sp_AccountViewListingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this factory for every row it creates, which is why the casts to
                ' sp_AccountViewListingRow elsewhere in the class cannot fail for rows of this
                ' table.
                Return New sp_AccountViewListingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it allocates row arrays, for
                ' example the arrays returned by Select, so they hold the typed row class.
                Return GetType(sp_AccountViewListingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before typed subscribers. The check on the event's backing delegate skips
                ' building the event arguments when no one has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_AccountViewListingRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowChanged(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Changing event runs before the change is committed, so a typed handler that
                ' throws here stops the change just as a plain RowChanging handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_AccountViewListingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowChanging(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this fires, the row is in the Deleted state. Handlers that read its
                ' current values get an exception, and only the original version can still be
                ' read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_AccountViewListingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowDeleted(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so handlers can still read its current
                ' values, and an exception thrown here stops the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_AccountViewListingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_AccountViewListingRowDeleting(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row,sp_AccountViewListingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted. No pending deletion is kept for later change tracking, unlike calling
                ' Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used when this table is serialized on its own. It
                ' consists of any number of XML Schema elements (the inline schema) followed by at
                ' least one diffgram element (the data), plus fixed attributes that name the
                ' dataset namespace and the table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance exists only to supply the namespace and the serializable
                ' schema. It is never filled with data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A MinOccurs of 0 makes the inline schema optional. Decimal.MaxValue as MaxOccurs
                ' stands for unbounded, and Lax processing validates only elements whose schema is
                ' known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is expected, since MaxOccurs keeps its default of
                ' 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_AccountViewListingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Avoids adding the dataset schema twice. Each schema already registered under the
                ' same target namespace is written out and compared with the written dataset
                ' schema. If the comparison passes, the method returns without calling Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' One stream is reused for every candidate schema. Truncating it first
                            ' keeps bytes from a longer earlier schema from remaining past the new
                            ' length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check skips the byte comparison cheaply. For example, a
                            ' registered 900-byte schema against a 1000-byte dataset schema is
                            ' passed over without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree. The check
                                ' after the loop treats s1 reaching its end as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop and any exception from writing the schemas.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace is registered or none passed
                ' the comparison. The schema set then takes the dataset schema so the returned
                ' type's references can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_ClientViewListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewListingRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, one field per column, so typed access
            ''' does not need to look up columns by name.
            ''' </summary>
            Private columnFundCode As Global.System.Data.DataColumn
            
            Private columnStockCode As Global.System.Data.DataColumn
            
            Private columnAgentCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnAgentName As Global.System.Data.DataColumn
            
            Private columnTotalUnit As Global.System.Data.DataColumn
            
            Private columnTotalCost As Global.System.Data.DataColumn
            
            Private columnTotalValue As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The name is set before InitClass runs. BeginInit and EndInit wrap the column setup
            ''' so initialization-time handling is deferred until the whole schema is in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ClientViewListing"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table but not its columns or
            ''' rows. The source table must belong to a dataset, because table.DataSet is
            ''' dereferenced without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value. Otherwise this table keeps following whichever dataset it
                ' is added to, rather than freezing a copy of the inherited value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two distinct CultureInfo
                ' objects for the same culture count as equal and no Locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because the code does not
                ' compare them with any dataset-level value.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
