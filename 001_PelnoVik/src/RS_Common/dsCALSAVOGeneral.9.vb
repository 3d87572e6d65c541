' Defines strongly typed DataTable classes nested in the dsCALSAVOGeneral dataset. The first is an
' audit-log table whose rows hold an action date, action type, statement text and values,
' category, table name, user, remark and IP address under an integer key A_ID. The second is a
' quotation table with qQuotationID, QuotationDate, qStockCode, qProductType, qCPCode, Price,
' KeyInDate and KeyInBy columns. Each table caches its DataColumn objects in private fields:
' InitClass creates them when a table is built from scratch, and InitVars looks them up again by
' name after deserialization or cloning so the typed accessors use the table's own columns.
' NewRowFromBuilder makes NewRow produce typed rows, and base row events are forwarded to typed
' events.
Option Strict Off
Option Explicit On

Namespace RS_Common
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOAuditLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAuditLogRow)
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable of the dataset, but not its
        ''' columns or rows. CaseSensitive, Locale and Namespace are assigned only when they differ
        ''' from the owning dataset's, because an explicit assignment stops the table from following
        ''' the dataset's value. Prefix and MinimumCapacity are always copied. The source must
        ''' belong to a DataSet, since table.DataSet is dereferenced without a check. Locales are
        ''' compared by their ToString names, so two cultures with the same name count as equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the columns, rows and constraints.
        ''' InitVars then finds each restored column by name and stores it in its private field,
        ''' which the base call does not set. Without that step every Column property would return
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties return the cached fields directly, so callers get DataColumn
        ''' objects for sorting, expressions or binding without a name lookup. A_ID is the
        ''' auto-decrementing, read-only primary key set up in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property A_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionType
            End Get
        End Property
        
        ''' <summary>
        ''' StatementQuery is required and effectively unlimited in length, while StatementValues
        ''' beside it may be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatementQueryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatementQuery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatementValuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatementValues
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IPAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPAddress
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are still
        ''' counted. Browsable(false) hides the property from designer property grids.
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
        ''' Default indexer: table(0) returns the first row as a typed row. The cast succeeds
        ''' because NewRowFromBuilder makes every row of this table an aaDORDAVIOAuditLogRow. An
        ''' index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAuditLogRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOAuditLogRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. The On... overrides below raise them after the base events, with the row already
        ''' cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAuditLogRowChanging As aaDORDAVIOAuditLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAuditLogRowChanged As aaDORDAVIOAuditLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAuditLogRowDeleting As aaDORDAVIOAuditLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOAuditLogRowDeleted As aaDORDAVIOAuditLogRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row obtained from NewaaDORDAVIOAuditLogRow and raises the changing and
        ''' changed events with an Add action. Rows.Add throws in three cases: the row already
        ''' belongs to a table, its A_ID duplicates an existing key, or a required column holds
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The values array must follow the column order that
        ''' InitClass creates. Its first slot is Nothing so the auto-increment on A_ID supplies the
        ''' key; on a newly built table the first call gets A_ID -1 and the second -2. A null passed
        ''' for a required string column, or a string longer than its MaxLength, makes this call
        ''' throw. Because ActionDate is a Date, passing Nothing gives the Date default rather than
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOAuditLogRow(ByVal ActionDate As Date, ByVal ActionType As String, ByVal StatementQuery As String, ByVal StatementValues As String, ByVal Category As String, ByVal TableName As String, ByVal UserID As String, ByVal remark As String, ByVal IPAddress As String) As aaDORDAVIOAuditLogRow
            Dim rowaaDORDAVIOAuditLogRow As aaDORDAVIOAuditLogRow = CType(Me.NewRow,aaDORDAVIOAuditLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ActionDate, ActionType, StatementQuery, StatementValues, Category, TableName, UserID, remark, IPAddress}
            rowaaDORDAVIOAuditLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOAuditLogRow)
            Return rowaaDORDAVIOAuditLogRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through Rows.Find, which works because InitClass registers Constraint1
        ''' on A_ID as the primary key. Returns Nothing when no row has that key. Rows created in
        ''' this table carry negative keys, so FindByA_ID(-1) finds the first row added since the
        ''' table was built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByA_ID(ByVal A_ID As Integer) As aaDORDAVIOAuditLogRow
            Return CType(Me.Rows.Find(New Object() {A_ID}),aaDORDAVIOAuditLogRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars then reads each column field by name from that copy, so the clone's Column
        ''' properties and typed rows use the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOAuditLogDataTable = CType(MyBase.Clone,aaDORDAVIOAuditLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new empty table of the same kind, for
        ''' example inside Clone. It keeps the copy an aaDORDAVIOAuditLogDataTable so the cast in
        ''' Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOAuditLogDataTable
        End Function
        
        ''' <summary>
        ''' Binds each column field by name once the columns already exist, as after deserialization
        ''' or cloning. A name lookup that finds no column returns Nothing instead of throwing, so
        ''' renaming a column in InitClass without changing its string here would leave that field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnA_ID = MyBase.Columns("A_ID")
            Me.columnActionDate = MyBase.Columns("ActionDate")
            Me.columnActionType = MyBase.Columns("ActionType")
            Me.columnStatementQuery = MyBase.Columns("StatementQuery")
            Me.columnStatementValues = MyBase.Columns("StatementValues")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnremark = MyBase.Columns("remark")
            Me.columnIPAddress = MyBase.Columns("IPAddress")
        End Sub
        
        ''' <summary>
        ''' Creates the ten columns in the order that the ItemArray in AddaaDORDAVIOAuditLogRow
        ''' relies on, then applies the primary key and per-column rules. Reordering these Add calls
        ''' without changing that array would put values into the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnA_ID = New Global.System.Data.DataColumn("A_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_ID)
            Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionDate)
            Me.columnActionType = New Global.System.Data.DataColumn("ActionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionType)
            Me.columnStatementQuery = New Global.System.Data.DataColumn("StatementQuery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatementQuery)
            Me.columnStatementValues = New Global.System.Data.DataColumn("StatementValues", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatementValues)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columnIPAddress = New Global.System.Data.DataColumn("IPAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPAddress)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' Rows.Find in FindByA_ID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnA_ID}, true))
            ' With seed -1 and step -1, successive new rows get keys -1, -2, -3, so keys made here
            ' stay negative and apart from any positive key values loaded into the table. ReadOnly
            ' rejects changes to A_ID once the row is part of the table.
            Me.columnA_ID.AutoIncrement = true
            Me.columnA_ID.AutoIncrementSeed = -1
            Me.columnA_ID.AutoIncrementStep = -1
            Me.columnA_ID.AllowDBNull = false
            Me.columnA_ID.ReadOnly = true
            Me.columnA_ID.Unique = true
            ' AllowDBNull False makes adding a row with DBNull in these columns throw. MaxLength
            ' makes assigning a longer string throw; for example, an 11-character ActionType fails
            ' against its limit of 10.
            Me.columnActionDate.AllowDBNull = false
            Me.columnActionType.AllowDBNull = false
            Me.columnActionType.MaxLength = 10
            Me.columnStatementQuery.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so these text columns have no practical length cap.
            ' StatementQuery is still required, while StatementValues and remark may be null.
            Me.columnStatementQuery.MaxLength = 2147483647
            Me.columnStatementValues.MaxLength = 2147483647
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.MaxLength = 128
            Me.columnTableName.AllowDBNull = false
            Me.columnTableName.MaxLength = 128
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.MaxLength = 100
            Me.columnremark.MaxLength = 2147483647
            ' IPAddress may be null, and a non-null value is limited to 200 characters.
            Me.columnIPAddress.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOAuditLogRow() As aaDORDAVIOAuditLogRow
            ' The row stays detached until it is passed to AddaaDORDAVIOAuditLogRow.
            Return CType(Me.NewRow,aaDORDAVIOAuditLogRow)
        End Function
        
        ''' <summary>
        ''' The base class supplies the builder whenever it creates a row, so callers reach this
        ''' only through NewRow or the Add and New row methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override, together with GetRowType, makes NewRow create aaDORDAVIOAuditLogRow
            ' instances, which the casts in NewaaDORDAVIOAuditLogRow and AddaaDORDAVIOAuditLogRow depend on.
            Return New aaDORDAVIOAuditLogRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports aaDORDAVIOAuditLogRow to the base class as the row type this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOAuditLogRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The typed event is raised, and its argument object built, only when a handler is
        ''' attached. e.Action tells handlers whether the row was added, changed, committed or
        ''' rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOAuditLogRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowChanged(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied. An exception thrown by a handler propagates to the
        ''' code that set the value or added the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOAuditLogRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowChanging(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row has been marked Deleted. Reading the row's current values in a
        ''' handler then throws, although its original values remain readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOAuditLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowDeleted(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked Deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOAuditLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAuditLogRowDeleting(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row immediately instead of marking it Deleted, so no pending
        ''' delete remains in the table's changes. Calling Delete on the row is what leaves a delete
        ''' for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as the table's XML schema provider. It returns a complex type made of an open
        ''' element sequence plus two fixed attributes that name the dataset namespace and the table
        ''' type. It also puts the full dataset schema into xs, unless a byte-identical schema with
        ''' the same target namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral
            ' The first wildcard accepts any number of elements, including none, from the XML
            ' Schema namespace. The second requires at least one element from the diffgram
            ' namespace, the format a DataSet writes its rows and changes in. Both validate laxly,
            ' and the second keeps the default MaxOccurs of one.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            ' The fixed namespace and tableTypeName attributes let a schema reader map this type
            ' back to aaDORDAVIOAuditLogDataTable inside dsCALSAVOGeneral.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOAuditLogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is built once per call and compared with the schemas already
            ' registered under its target namespace, so repeated calls do not add the same schema
            ' twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Comparison is by serialized bytes. s1 holds this dataset's schema once, and
                    ' s2 is emptied and refilled for each candidate. Only candidates of equal
                    ' length go on to the byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition does the work,
                            ' advancing both streams up to the end or the first differing byte.
                            ' For two 500-byte schemas that first differ at the 10th byte, s1
                            ' stops at Position 10, which is not 500, so the next candidate is
                            ' tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means an identical schema is already in the
                            ' set, so the type is returned without adding dsSchema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams on every exit path, including the early Return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this target namespace or none of its schemas
            ' matched, so the dataset schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOQuotationTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
        
        ''' <summary>
        ''' Cached column references for the quotation table. Its Column properties return these
        ''' fields, so the fields must refer to columns that currently belong to this table.
        ''' </summary>
        Private columnqQuotationID As Global.System.Data.DataColumn
        
        Private columnQuotationDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass runs. BeginInit and EndInit bracket the column
        ''' setup so the table completes its initialization as a whole at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDORDAVIOQuotationTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Follows the same rule as the audit-log table's constructor of this form: only settings
        ''' that differ from the owning dataset's are set on this table, and the source must belong
        ''' to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' InitVars must follow the base call so that the column fields refer to the columns the
        ''' base restored from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field as is, so the value is Nothing until the quotation table's
        ''' columns have been created or bound by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qQuotationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqQuotationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuotationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotationDate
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
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Price is exposed like the other columns; its data type and limits come from the table's
        ''' column setup, not from this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
