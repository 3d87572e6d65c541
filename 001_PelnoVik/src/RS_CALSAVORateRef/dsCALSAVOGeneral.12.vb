' Typed ADO.NET table classes nested in the dsCALSAVOGeneral DataSet: an audit-log table keyed by
' an auto-numbered integer A_ID with mostly required text columns, and a quotation table whose
' column references are held the same way. Each table keeps private DataColumn fields that
' InitClass fills when building a new schema and InitVars refills by column name after
' deserialization or cloning. The typed Column properties, adds, finds and row factories all rely
' on those fields and on the column order InitClass sets. Row change and delete notifications from
' the base DataTable are passed on as typed events carrying the typed row. GetTypedTableSchema
' supplies the XML schema type used when a table is serialized, and registers the whole DataSet
' schema in the caller's schema set unless a matching copy is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOAuditLogDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAuditLogRow)
            
            ''' <summary>
            ''' Builds a typed table carrying the settings of an existing untyped table; it copies
            ''' only table-level properties, not columns or rows, and leaves the cached column
            ''' fields unset. The source table must belong to a DataSet, since table.DataSet is read
            ''' directly and a table without one makes these comparisons throw
            ''' NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its DataSet, so a table that merely inherited them keeps inheriting
                ' rather than pinning the values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart here and are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: the base restores columns, constraints and rows from the
            ''' SerializationInfo, then InitVars binds the cached column fields to those restored
            ''' columns; without that step every typed Column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached field, so it is valid only after InitClass
            ''' or InitVars has run on this instance.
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
            
            ''' <summary>
            ''' The lowercase name matches the column name "remark" used in InitVars and InitClass;
            ''' changing the name in only one of those places leaves the field Nothing after
            ''' deserialization.
            ''' </summary>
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
            ''' Returns Rows.Count, which includes rows marked Deleted that have not yet been
            ''' accepted; Browsable(false) keeps it out of designer property grids.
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
            ''' Indexes by position in Rows; an out-of-range index throws from the collection, and
            ''' the cast holds because NewRowFromBuilder makes every row of this table an
            ''' aaDORDAVIOAuditLogRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAuditLogRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOAuditLogRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that was created through NewaaDORDAVIOAuditLogRow. A row that already belongs
            ''' to a table, or that breaks the unique key or a non-null rule, makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call and returns it. Values are placed by
            ''' position, so the array order must match the column order set in InitClass: A_ID,
            ''' ActionDate, ActionType, StatementQuery, StatementValues, Category, TableName,
            ''' UserID, remark, IPAddress.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOAuditLogRow( _
                        ByVal ActionDate As Date,  _
                        ByVal ActionType As String,  _
                        ByVal StatementQuery As String,  _
                        ByVal StatementValues As String,  _
                        ByVal Category As String,  _
                        ByVal TableName As String,  _
                        ByVal UserID As String,  _
                        ByVal remark As String,  _
                        ByVal IPAddress As String) As aaDORDAVIOAuditLogRow
                ' NewRow already assigns the next auto-increment A_ID, for example -1 for the
                ' first row of an empty table and -2 for the next.
                Dim rowaaDORDAVIOAuditLogRow As aaDORDAVIOAuditLogRow = CType(Me.NewRow,aaDORDAVIOAuditLogRow)
                ' The leading Nothing is for A_ID: ItemArray skips null elements, so the key
                ' assigned by NewRow stays in place. Passing Nothing for a required column such as
                ' Category likewise leaves it DBNull, which makes Rows.Add throw.
                Dim columnValuesArray() As Object = New Object() {Nothing, ActionDate, ActionType, StatementQuery, StatementValues, Category, TableName, UserID, remark, IPAddress}
                ' Setting ItemArray checks each string against its column's MaxLength, so an
                ' ActionType longer than 10 characters throws here, before the row reaches the
                ' table.
                rowaaDORDAVIOAuditLogRow.ItemArray = columnValuesArray
                ' Adding enforces the unique A_ID constraint and the AllowDBNull rules; if it
                ' throws, the row stays detached and nothing is returned.
                Me.Rows.Add(rowaaDORDAVIOAuditLogRow)
                Return rowaaDORDAVIOAuditLogRow
            End Function
            
            ''' <summary>
            ''' Looks up through the primary key that Constraint1 sets on A_ID; returns Nothing when
            ''' no row has that key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByA_ID(ByVal A_ID As Integer) As aaDORDAVIOAuditLogRow
                Return CType(Me.Rows.Find(New Object() {A_ID}),aaDORDAVIOAuditLogRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows into a new instance obtained from
            ''' CreateInstance; InitVars then rebinds the clone's cached fields by name so its
            ''' Column properties point at the clone's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOAuditLogDataTable = CType(MyBase.Clone,aaDORDAVIOAuditLogDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class when it needs a fresh table of this type, such as during
            ''' Clone, so the copy stays typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOAuditLogDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached field by looking the column up by name; a name that no longer
            ''' exists in Columns leaves its field Nothing, so these names must stay in step with
            ''' InitClass.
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
            ''' Creates the columns in the order that fixes their ItemArray positions, then adds the
            ''' key constraint and per-column rules. Runs when a new table is built; after
            ''' deserialization or cloning, InitVars is used instead.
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
                ' The final true marks the constraint as the primary key, which makes A_ID the
                ' table's PrimaryKey and is what Rows.Find in FindByA_ID needs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnA_ID}, true))
                ' A seed and step of -1 give new rows A_ID values -1, -2, -3 and so on, which stay
                ' apart from any zero or positive A_ID values loaded into the table.
                Me.columnA_ID.AutoIncrement = true
                Me.columnA_ID.AutoIncrementSeed = -1
                Me.columnA_ID.AutoIncrementStep = -1
                Me.columnA_ID.AllowDBNull = false
                ' Once a row is in the table its A_ID cannot be assigned; an attempt throws
                ' ReadOnlyException.
                Me.columnA_ID.ReadOnly = true
                Me.columnA_ID.Unique = true
                ' ActionDate, ActionType, StatementQuery, Category, TableName and UserID reject
                ' DBNull, so a row missing any of them fails when added; StatementValues, remark
                ' and IPAddress may stay null.
                Me.columnActionDate.AllowDBNull = false
                Me.columnActionType.AllowDBNull = false
                ' MaxLength is checked when a string is assigned, so an ActionType of 11
                ' characters throws ArgumentException.
                Me.columnActionType.MaxLength = 10
                Me.columnStatementQuery.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, leaving StatementQuery, StatementValues and
                ' remark effectively unbounded in length.
                Me.columnStatementQuery.MaxLength = 2147483647
                Me.columnStatementValues.MaxLength = 2147483647
                Me.columnCategory.AllowDBNull = false
                Me.columnCategory.MaxLength = 128
                Me.columnTableName.AllowDBNull = false
                Me.columnTableName.MaxLength = 128
                Me.columnUserID.AllowDBNull = false
                Me.columnUserID.MaxLength = 100
                Me.columnremark.MaxLength = 2147483647
                Me.columnIPAddress.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with A_ID already set by auto-increment. It joins the table
            ''' only when passed to AddaaDORDAVIOAuditLogRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOAuditLogRow() As aaDORDAVIOAuditLogRow
                Return CType(Me.NewRow,aaDORDAVIOAuditLogRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this for every new row, so all rows here are
            ''' aaDORDAVIOAuditLogRow instances and the casts elsewhere in this class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOAuditLogRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOAuditLogRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' the typed event; the typed event args are built only when a typed handler is
            ''' attached, and carry the row cast to aaDORDAVIOAuditLogRow with the same
            ''' DataRowAction.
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
            ''' Raised before a change is committed; an exception thrown by a handler of either the
            ''' untyped or the typed event propagates out of the edit or add that triggered it.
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
            ''' Raised after Delete has taken effect, so handlers should not read the row's current
            ''' values, which are no longer accessible for a deleted row.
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
            ''' Raised before deletion while the row's values are still readable, again with the
            ''' untyped event first and the typed one second.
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
            ''' Removes the row from the collection at once instead of marking it Deleted, so no
            ''' deletion remains recorded in the table for later change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by XmlSchemaProviderAttribute: returns a complex type
            ''' describing the table as arbitrary XML Schema content followed by one diffgram
            ''' element, and makes sure the DataSet schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the Namespace and the serializable schema
                ' used below.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts elements from the XML Schema namespace with lax
                ' validation, from zero occurrences up to Decimal.MaxValue, which stands for
                ' unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' since MaxOccurs stays at its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two attributes with fixed values carry the DataSet namespace and the table's
                ' type name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOAuditLogDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds schemas for the same
                ' target namespace; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once; each candidate in xs is
                        ' written to s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate so bytes from an
                            ' earlier candidate never enter the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so the byte loop runs only
                            ' for equal lengths; both are rewound first because writing left them
                            ' at their ends.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has no body; the condition itself reads one byte from
                                ' each stream and stops at the first unequal pair or when s1 is
                                ' exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and type is
                                ' returned without adding the DataSet schema to xs a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none of its schemas matched,
                ' so the DataSet schema is added before the type is returned.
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
            ''' Cached column references for the quotation table, filled when columns are built or
            ''' rebound and returned by the Column properties below.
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
            ''' Names the table first, then runs InitClass between BeginInit and EndInit.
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
            ''' Same settings copy as the audit-log table's matching constructor: CaseSensitive,
            ''' Locale and Namespace only where they differ from the source's DataSet, Prefix and
            ''' MinimumCapacity always; the source must belong to a DataSet.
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
            ''' Restores a serialized quotation table; InitVars must follow the base constructor so
            ''' the cached column fields refer to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, which is Nothing until the table's columns have been built
            ''' or rebound.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
