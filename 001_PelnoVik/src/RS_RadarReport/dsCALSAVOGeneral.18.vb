' Typed table classes for the enquiry and event-log tables keep every row in this file's row
' classes. NewRow goes through the NewRowFromBuilder override, and the row-change overrides pass
' each base DataTable notification on to a typed event carrying the cast row. The event-log table
' builds its nine columns and its qEventId key in InitClass, keeps the column objects in fields,
' and refreshes those fields with InitVars after cloning or deserialization. GetTypedTableSchema
' returns the XML schema type for a table and adds the dataset's schema to the caller's schema set
' unless a copy that compares equal is already there.
Imports System.Runtime.Serialization

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOEnquiryCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOEnquiryCalsavoRow)
        
        ''' <summary>
        ''' NewRow creates the row through the NewRowFromBuilder override below, so this CType does
        ''' not fail. The row is detached and only joins Rows when it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOEnquiryCalsavoRow() As aaDORDAVIOEnquiryCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOEnquiryCalsavoRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it creates a row for this table, so every row it holds is
        ''' an aaDORDAVIOEnquiryCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIOEnquiryCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' The base DataTable uses this type when it builds row arrays, so row arrays from this
        ''' table are typed as aaDORDAVIOEnquiryCalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaDORDAVIOEnquiryCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base event has already run by this point. The handler check reads the event's
            ' backing delegate field, so the typed event args are only built when a handler is
            ' attached.
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowChangedEvent) Is Nothing) Then
                ' The cast holds because NewRowFromBuilder only builds aaDORDAVIOEnquiryCalsavoRow
                ' instances.
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowChanged(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This runs before the change is committed, and e.Action tells which kind of change it
            ' is. An exception thrown by a handler propagates to the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowChanging(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' This runs after the row has been deleted, so the row's current values may no longer
            ' be readable in a handler.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowDeleted(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' This fires before the row is marked deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOEnquiryCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEnquiryCalsavoRowDeleting(Me, New aaDORDAVIOEnquiryCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOEnquiryCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of leaving it in Deleted
        ''' state, so no pending deletion remains for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOEnquiryCalsavoRow(ByVal row As aaDORDAVIOEnquiryCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type in three parts: a sequence of optional XML Schema elements
        ''' followed by one diffgram element, fixed namespace and tableTypeName attributes, and the
        ''' registration of the dataset schema in xs. Callers should expect xs to be modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset instance is used only to read its Namespace and its schema.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The first wildcard admits inline schema elements. MinOccurs 0 with MaxOccurs
            ' Decimal.MaxValue allows any number of them, including none, and Lax processing
            ' validates them only where a declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The second wildcard takes the diffgram element. MinOccurs 1 makes it required, and
            ' MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the dataset's own namespace, so the schema is
            ' tied to that dataset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The class name is written as a literal string, so renaming the class does not change
            ' this value.
            attribute2.FixedValue = "aaDORDAVIOEnquiryCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison happens only when xs already holds schemas for this target namespace.
            ' Otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema, serialized once. s2 is reused for each
                    ' candidate in xs and emptied with SetLength(0) before each write.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Byte comparison only runs when the lengths match. For example, a
                        ' 2,048-byte candidate against a 2,050-byte dataset schema is skipped
                        ' without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the ReadByte calls in the condition
                            ' advance both streams together. The loop stops at the end of s1 or at
                            ' the first read where the bytes differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the candidate is treated as the
                            ' same schema and type is returned without adding dsSchema to xs
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs had no schema for the target namespace or when no candidate
            ' was treated as the same.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOEventLogDataTable
        Inherits TypedTableBase(Of aaDORDAVIOEventLogRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass when the table builds its own columns, and by
        ''' InitVars when the columns already exist. The Column properties return whatever these
        ''' fields hold.
        ''' </summary>
        Private columnqEventId As DataColumn
        
        Private columnEventDateTime As DataColumn
        
        Private columnqEventType As DataColumn
        
        Private columnEventSource As DataColumn
        
        Private columnEventMethod As DataColumn
        
        Private columnEventNum As DataColumn
        
        Private columnEventDesc As DataColumn
        
        Private columnEventUserID As DataColumn
        
        Private columnEventComputer As DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit wrap InitClass, so the column and constraint setup is applied as
        ''' one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOEventLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns or rows. The table
        ''' must belong to a DataSet, since table.DataSet is read without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its dataset. Otherwise this table keeps inheriting the value from whichever
            ' dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo objects with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, without comparing them to the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field, so it reflects the column found by the
        ''' most recent InitClass or InitVars call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventIdColumn() As DataColumn
            Get
                Return Me.columnqEventId
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventDateTimeColumn() As DataColumn
            Get
                Return Me.columnEventDateTime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTypeColumn() As DataColumn
            Get
                Return Me.columnqEventType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventSourceColumn() As DataColumn
            Get
                Return Me.columnEventSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventMethodColumn() As DataColumn
            Get
                Return Me.columnEventMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventNumColumn() As DataColumn
            Get
                Return Me.columnEventNum
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventDescColumn() As DataColumn
            Get
                Return Me.columnEventDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventUserIDColumn() As DataColumn
            Get
                Return Me.columnEventUserID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventComputerColumn() As DataColumn
            Get
                Return Me.columnEventComputer
            End Get
        End Property
        
        ''' <summary>
        ''' This equals Rows.Count, which also counts rows in Deleted state until their changes are
        ''' accepted.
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
        ''' The index is a position in Rows, from 0 to Count-1, and Rows rejects values outside that
        ''' range. Deleted rows are included in the positions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEventLogRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOEventLogRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are the typed counterparts of the DataTable row events. The OnRow
        ''' overrides below raise them with the row already cast.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowChanging As aaDORDAVIOEventLogRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowChanged As aaDORDAVIOEventLogRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowDeleting As aaDORDAVIOEventLogRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEventLogRowDeleted As aaDORDAVIOEventLogRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row created by this table. The column rules (no nulls, unique
        ''' qEventId, MaxLength limits) are checked when it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOEventLogRow(ByVal row As aaDORDAVIOEventLogRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position in the column order set in InitClass, so qEventId goes
        ''' first and EventComputer ninth. The add fails if qEventId repeats an existing id, or if a
        ''' string exceeds its limit, such as an 11-character qEventType against the limit of 10.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOEventLogRow( _
                    ByVal qEventId As String,  _
                    ByVal EventDateTime As Date,  _
                    ByVal qEventType As String,  _
                    ByVal EventSource As String,  _
                    ByVal EventMethod As String,  _
                    ByVal EventNum As String,  _
                    ByVal EventDesc As String,  _
                    ByVal EventUserID As String,  _
                    ByVal EventComputer As String) As aaDORDAVIOEventLogRow
            Dim rowaaDORDAVIOEventLogRow As aaDORDAVIOEventLogRow = CType(Me.NewRow,aaDORDAVIOEventLogRow)
            Dim columnValuesArray() As Object = New Object() {qEventId, EventDateTime, qEventType, EventSource, EventMethod, EventNum, EventDesc, EventUserID, EventComputer}
            ' All nine values are set on the detached row first, so the row is validated as a
            ' whole when Rows.Add attaches it.
            rowaaDORDAVIOEventLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOEventLogRow)
            Return rowaaDORDAVIOEventLogRow
        End Function
        
        ''' <summary>
        ''' Returns Nothing when no row has this id. The lookup follows the table's CaseSensitive
        ''' setting, so with it False, "ab" and "AB" find the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventId(ByVal qEventId As String) As aaDORDAVIOEventLogRow
            Return CType(Me.Rows.Find(New Object() {qEventId}),aaDORDAVIOEventLogRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the copy through CreateInstance and copies the schema, so the
            ' copy's fields may refer to columns that are no longer in its Columns collection.
            ' InitVars re-reads them by name.
            Dim cln As aaDORDAVIOEventLogDataTable = CType(MyBase.Clone,aaDORDAVIOEventLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy use this to get an instance of this typed class instead of a
            ' plain DataTable.
            Return New aaDORDAVIOEventLogDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventId = MyBase.Columns("qEventId")
            Me.columnEventDateTime = MyBase.Columns("EventDateTime")
            Me.columnqEventType = MyBase.Columns("qEventType")
            Me.columnEventSource = MyBase.Columns("EventSource")
            Me.columnEventMethod = MyBase.Columns("EventMethod")
            Me.columnEventNum = MyBase.Columns("EventNum")
            Me.columnEventDesc = MyBase.Columns("EventDesc")
            Me.columnEventUserID = MyBase.Columns("EventUserID")
            Me.columnEventComputer = MyBase.Columns("EventComputer")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here sets the ItemArray positions used by AddaaDORDAVIOEventLogRow.
            Me.columnqEventId = New DataColumn("qEventId", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventId)
            Me.columnEventDateTime = New DataColumn("EventDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDateTime)
            Me.columnqEventType = New DataColumn("qEventType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventType)
            Me.columnEventSource = New DataColumn("EventSource", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventSource)
            Me.columnEventMethod = New DataColumn("EventMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventMethod)
            Me.columnEventNum = New DataColumn("EventNum", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNum)
            Me.columnEventDesc = New DataColumn("EventDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDesc)
            Me.columnEventUserID = New DataColumn("EventUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventUserID)
            Me.columnEventComputer = New DataColumn("EventComputer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventComputer)
            ' The True argument makes qEventId the primary key, which Rows.Find in FindByqEventId
            ' needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventId}, true))
            ' Every column disallows null, so each of the nine values has to be supplied before a
            ' row can be added.
            Me.columnqEventId.AllowDBNull = false
            Me.columnqEventId.Unique = true
            ' The MaxLength limits apply to string values. A qEventId of 16 characters is
            ' rejected, while one of 15 is accepted.
            Me.columnqEventId.MaxLength = 15
            Me.columnEventDateTime.AllowDBNull = false
            Me.columnqEventType.AllowDBNull = false
            Me.columnqEventType.MaxLength = 10
            Me.columnEventSource.AllowDBNull = false
            Me.columnEventSource.MaxLength = 100
            Me.columnEventMethod.AllowDBNull = false
            Me.columnEventMethod.MaxLength = 100
            Me.columnEventNum.AllowDBNull = false
            Me.columnEventNum.MaxLength = 50
            Me.columnEventDesc.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so EventDesc has no practical length limit.
            Me.columnEventDesc.MaxLength = 2147483647
            Me.columnEventUserID.AllowDBNull = false
            Me.columnEventUserID.MaxLength = 50
            Me.columnEventComputer.AllowDBNull = false
            Me.columnEventComputer.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOEventLogRow() As aaDORDAVIOEventLogRow
            ' Returns a detached row with column defaults. It only joins the table after
            ' AddaaDORDAVIOEventLogRow or Rows.Add.
            Return CType(Me.NewRow,aaDORDAVIOEventLogRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is an aaDORDAVIOEventLogRow, which makes the CType casts in
        ''' Item, the Add and New methods, and the event overrides hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIOEventLogRow(builder)
        End Function
        
        ''' <summary>
        ''' The base DataTable uses this type for the arrays of rows it builds for this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaDORDAVIOEventLogRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The typed event is raised after the base DataTable event, with the row cast to
            ' aaDORDAVIOEventLogRow.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOEventLogRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowChanged(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row,aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This runs before the change is committed, and e.Action tells which kind of change it
            ' is. An exception thrown by a handler propagates to the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOEventLogRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowChanging(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row,aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' This runs after the deletion, so a handler reading the row's current values may find
            ' them unavailable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOEventLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOEventLogRowDeleted(Me, New aaDORDAVIOEventLogRowChangeEvent(CType(e.Row,aaDORDAVIOEventLogRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
