' Defines two typed tables inside the dsCALSAVOGeneral DataSet: an audit log table whose rows
' carry ten typed columns keyed by an auto-numbered A_ID, and a quotation table whose column
' references are held in private fields. Every row is built through NewRow, which calls
' NewRowFromBuilder, so each row object is the typed row class and the casts in the add and lookup
' helpers succeed. The column fields are set once by InitClass for a new table; after cloning or
' deserializing they are set again by InitVars, which looks the columns up by name. Row change
' notifications come from the base DataTable first and are then raised again as typed events.
' GetTypedTableSchema supplies the XML schema for serialization and registers the DataSet schema
' in the caller's schema set at most once per matching copy.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOAuditLogDataTable
            Inherits TypedTableBase(Of aaDORDAVIOAuditLogRow)
            
            ''' <summary>
            ''' Builds a typed wrapper around an existing table's settings without copying its
            ''' columns or rows. The source table must belong to a DataSet, because each comparison
            ''' below reads table.DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When they match, the wrapper keeps the default
                ' and follows whichever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. A table using the same culture as
                ' its DataSet, for example both set to en-US, keeps the inherited locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor restores the columns and rows from
            ''' the stream, but the private column fields are still unset at that point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' Rebinds the column fields to the restored columns. Without this call every
                ' column property would return Nothing after deserialization.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached DataColumn, which stays valid only while
            ''' InitVars or InitClass has run on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property A_IDColumn() As DataColumn
                Get
                    Return Me.columnA_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActionDateColumn() As DataColumn
                Get
                    Return Me.columnActionDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActionTypeColumn() As DataColumn
                Get
                    Return Me.columnActionType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatementQueryColumn() As DataColumn
                Get
                    Return Me.columnStatementQuery
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatementValuesColumn() As DataColumn
                Get
                    Return Me.columnStatementValues
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CategoryColumn() As DataColumn
                Get
                    Return Me.columnCategory
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TableNameColumn() As DataColumn
                Get
                    Return Me.columnTableName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UserIDColumn() As DataColumn
                Get
                    Return Me.columnUserID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property remarkColumn() As DataColumn
                Get
                    Return Me.columnremark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IPAddressColumn() As DataColumn
                Get
                    Return Me.columnIPAddress
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, so deleted rows that have not yet been accepted are still
            ''' included. Hidden from property grids by the Browsable attribute.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows. An index below zero or at or above Count throws the same
            ''' exception that the Rows indexer throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOAuditLogRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOAuditLogRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events carry the row already cast to aaDORDAVIOAuditLogRow together
            ''' with the DataRowAction of the change. The On… overrides below raise them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowChanging As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowChanged As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowDeleting As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowDeleted As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
                ' The row must come from NewaaDORDAVIOAuditLogRow on this table. A row that already
                ' belongs to another table, or that breaks the A_ID unique constraint, is rejected
                ' with an exception.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOAuditLogRow(ByVal ActionDate As Date, ByVal ActionType As String, ByVal StatementQuery As String, ByVal StatementValues As String, ByVal Category As String, ByVal TableName As String, ByVal UserID As String, ByVal remark As String, ByVal IPAddress As String) As aaDORDAVIOAuditLogRow
                ' NewRow goes through NewRowFromBuilder, so the new row already has its A_ID
                ' filled from the auto-increment sequence before any values are set.
                Dim rowaaDORDAVIOAuditLogRow As aaDORDAVIOAuditLogRow = CType(Me.NewRow,aaDORDAVIOAuditLogRow)
                ' Positions follow the column order set in InitClass. The leading Nothing stands
                ' in the A_ID slot, and ItemArray skips Nothing entries, so the auto-increment
                ' value survives. For example, the first call on an empty table yields A_ID -1 and
                ' the second yields -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, ActionDate, ActionType, StatementQuery, StatementValues, Category, TableName, UserID, remark, IPAddress}
                ' Setting ItemArray applies the MaxLength rules at once. An ActionType of eleven
                ' characters, or a Category of 129, throws ArgumentException here, and the row is
                ' never added.
                rowaaDORDAVIOAuditLogRow.ItemArray = columnValuesArray
                ' The not-null rules are checked on Add. A string argument passed as Nothing is
                ' skipped by ItemArray and leaves DBNull in a column with AllowDBNull false, so
                ' Add throws NoNullAllowedException. ActionDate is a value type and cannot arrive
                ' as Nothing.
                Me.Rows.Add(rowaaDORDAVIOAuditLogRow)
                Return rowaaDORDAVIOAuditLogRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the primary key that Constraint1 establishes on A_ID. It
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByA_ID(ByVal A_ID As Integer) As aaDORDAVIOAuditLogRow
                Return CType(Me.Rows.Find(New Object() {A_ID}),aaDORDAVIOAuditLogRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but none of the rows, and it creates the new table
            ''' through CreateInstance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOAuditLogDataTable = CType(MyBase.Clone,aaDORDAVIOAuditLogDataTable)
                ' Without this rebinding, the clone's column fields would be unset and its column
                ' properties would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base Clone and Copy paths, so the copies come back as this typed class
            ''' and the cast in Clone succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOAuditLogDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each column by name. A missing name leaves its field Nothing instead of
            ''' throwing, so renaming a column in InitClass without changing it here breaks only the
            ''' matching property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes their positions in ItemArray and in
                ' the values array of AddaaDORDAVIOAuditLogRow.
                Me.columnA_ID = New DataColumn("A_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnA_ID)
                Me.columnActionDate = New DataColumn("ActionDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionDate)
                Me.columnActionType = New DataColumn("ActionType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActionType)
                Me.columnStatementQuery = New DataColumn("StatementQuery", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatementQuery)
                Me.columnStatementValues = New DataColumn("StatementValues", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatementValues)
                Me.columnCategory = New DataColumn("Category", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                Me.columnTableName = New DataColumn("TableName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTableName)
                Me.columnUserID = New DataColumn("UserID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserID)
                Me.columnremark = New DataColumn("remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnremark)
                Me.columnIPAddress = New DataColumn("IPAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIPAddress)
                ' The final argument makes this constraint the table's primary key. FindByA_ID and
                ' Rows.Find depend on it, and adding a second row with an existing A_ID throws
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnA_ID}, true))
                ' A seed and step of -1 number new local rows -1, -2, -3 and so on. These keys
                ' stay separate from any positive A_ID values already loaded into the table.
                Me.columnA_ID.AutoIncrement = true
                Me.columnA_ID.AutoIncrementSeed = -1
                Me.columnA_ID.AutoIncrementStep = -1
                Me.columnA_ID.AllowDBNull = false
                ' Once a row has been added, assigning A_ID throws. The key can change only
                ' through the auto-increment sequence or by loading data.
                Me.columnA_ID.ReadOnly = true
                Me.columnA_ID.Unique = true
                ' ActionDate, ActionType, StatementQuery, Category, TableName and UserID must all
                ' hold values before a row can be added. StatementValues, remark and IPAddress may
                ' stay DBNull.
                Me.columnActionDate.AllowDBNull = false
                Me.columnActionType.AllowDBNull = false
                Me.columnActionType.MaxLength = 10
                Me.columnStatementQuery.AllowDBNull = false
                ' 2147483647 equals Integer.MaxValue, so StatementQuery, StatementValues and
                ' remark carry no practical length limit. The bounded columns are ActionType (10),
                ' Category and TableName (128), UserID (100) and IPAddress (200).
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
            ''' Returns a detached row that already has its A_ID and its column defaults. It joins
            ''' the table only when it is passed to AddaaDORDAVIOAuditLogRow or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOAuditLogRow() As aaDORDAVIOAuditLogRow
                Return CType(Me.NewRow,aaDORDAVIOAuditLogRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow goes through this override. That is why the casts in NewaaDORDAVIOAuditLogRow
                ' and AddaaDORDAVIOAuditLogRow succeed.
                Return New aaDORDAVIOAuditLogRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so typed row collections and
            ''' designers see aaDORDAVIOAuditLogRow instead of DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOAuditLogRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so handlers attached to
                ' it run before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which avoids building
                ' event arguments nobody reads.
                If (Not (Me.aaDORDAVIOAuditLogRowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged, so handlers can tell an Add from a
                    ' Change, Commit or Rollback.
                    RaiseEvent aaDORDAVIOAuditLogRowChanged(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOAuditLogRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAuditLogRowChanging(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The Deleting and Deleted overrides follow the same pattern as the change overrides.
            ''' A row seen in the Deleted handler is already in the Deleted state, and reading its
            ''' current values there throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOAuditLogRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAuditLogRowDeleted(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOAuditLogRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOAuditLogRowDeleting(Me, New aaDORDAVIOAuditLogRowChangeEvent(CType(e.Row,aaDORDAVIOAuditLogRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removal goes through Rows.Remove, which deletes the row and accepts the change in
            ''' one step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOAuditLogRow(ByVal row As aaDORDAVIOAuditLogRow)
                ' Because the change is accepted at once, the row is detached and no Deleted row
                ' is left for a later data adapter update to act on. Mark a row as deleted with
                ' its Delete method when that deletion must be sent back to the database.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for XML serialization. As a
            ''' side effect, it adds the whole DataSet schema to the caller's schema set when that
            ''' set does not already hold a matching copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' processed laxly, so inline schema content can appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace,
                ' which is the format a DataSet uses for its rows and row states.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute has its value fixed to this DataSet's namespace.
                ' Together with the fixed tableTypeName, it ties the schema type to this table
                ' class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOAuditLogDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh dsCALSAVOGeneral instance is created only to obtain its schema and
                ' namespace. None of its data is used.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas under the same target namespace are compared. If none are present,
                ' the code falls straight through and adds the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1. Each schema already in the
                        ' set is then written into s2, which SetLength(0) empties before every
                        ' write.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without a byte scan. When
                            ' the lengths are equal, both streams are rewound and compared one
                            ' byte at a time.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the comparison itself advances
                                ' both streams. The loop stops at the first unequal pair of bytes
                                ' or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reaches the end of s1, the set is treated as
                                ' already holding this schema, and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched. Adding the DataSet schema lets the
                ' returned type's consumers resolve it from xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOQuotationTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOQuotationTrnRow)
            
            ''' <summary>
            ''' Each private field caches one column of the quotation table. The matching Column
            ''' property returns the field, and the field stays Nothing until InitClass or InitVars
            ''' assigns it.
            ''' </summary>
            Private columnqQuotationID As DataColumn
            
            Private columnQuotationDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' The table name is set before the column setup runs, and the column setup is
            ''' bracketed by BeginInit and EndInit. This is the ISupportInitialize pattern, which
            ''' defers some of the table's checks until EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOQuotationTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table under the same rules as the audit log
            ''' wrapper. The source table must belong to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' The base constructor restores the columns and rows from the stream. InitVars then
            ''' rebinds the private column fields by name, so the typed column properties work after
            ''' deserialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the fields declared above. Each one reflects whatever
            ''' the most recent InitClass or InitVars call assigned on this instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qQuotationIDColumn() As DataColumn
                Get
                    Return Me.columnqQuotationID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QuotationDateColumn() As DataColumn
                Get
                    Return Me.columnQuotationDate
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
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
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
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
