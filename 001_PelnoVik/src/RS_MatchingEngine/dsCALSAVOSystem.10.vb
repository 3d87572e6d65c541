' Defines two typed tables nested in the dsCALSAVOSystem DataSet, each wrapping System.Data's
' untyped DataTable with typed columns, rows and events. The notification table builds its six
' columns in InitClass, with an auto-decrementing integer primary key, and offers typed add, find
' and remove helpers. Its OnRow* overrides re-raise the base change notifications with the row
' cast to the typed class. GetTypedTableSchema supplies the XML schema type and adds the DataSet
' schema to a schema set only if no byte-identical copy is already there. The second table's
' constructors use a fixed order: set the name, then BeginInit, InitClass and EndInit, or rebind
' column fields through InitVars after deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIONotificationDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotificationRow)
            
            ''' <summary>
            ''' The column getters return fields that InitClass assigns when the schema is built and
            ''' InitVars reassigns by column name after Clone, so on a copy they point at the copy's
            ''' own columns rather than the source table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnU_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTitle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count directly, so it counts rows marked Deleted but not yet accepted.
            ''' Browsable(false) keeps it out of designer property grids.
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
            ''' The cast holds because NewRowFromBuilder builds every row as the typed class. An
            ''' index outside 0 to Count - 1 fails inside the Rows collection before the cast is
            ''' reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotificationRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIONotificationRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only from the OnRow* overrides below, after the
            ''' matching base handlers have run. Handlers receive the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowChanging As aaDORDAVIONotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowChanged As aaDORDAVIONotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowDeleting As aaDORDAVIONotificationRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowDeleted As aaDORDAVIONotificationRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table, for example from NewaaDORDAVIONotificationRow.
            ''' Rows.Add rejects a row that already belongs to a table, a duplicate key or a null in
            ''' any non-nullable column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotificationRow(ByVal row As aaDORDAVIONotificationRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotificationRow(ByVal U_ID As String, ByVal Title As String, ByVal Message As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIONotificationRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds.
                Dim rowaaDORDAVIONotificationRow As aaDORDAVIONotificationRow = CType(Me.NewRow,aaDORDAVIONotificationRow)
                ' The order must match the column order in InitClass. The leading Nothing leaves
                ' qNotificationID to the auto-increment, so on an empty table the first call gets
                ' -1 and the second gets -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, U_ID, Title, Message, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each string against its MaxLength, so a Title longer
                ' than 100 characters fails here before the row is added.
                rowaaDORDAVIONotificationRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIONotificationRow)
                Return rowaaDORDAVIONotificationRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqNotificationID(ByVal qNotificationID As Integer) As aaDORDAVIONotificationRow
                ' Rows.Find searches the primary key that Constraint1 sets up in InitClass and
                ' returns Nothing when no row has that id, for example an id taken from a row that
                ' has since been removed.
                Return CType(Me.Rows.Find(New Object() {qNotificationID}),aaDORDAVIONotificationRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the copy through CreateInstance, so this cast holds.
                ' InitVars then rebinds the column fields by name, so the typed getters on the
                ' clone return the clone's own columns.
                Dim cln As aaDORDAVIONotificationDataTable = CType(MyBase.Clone,aaDORDAVIONotificationDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this so that copies are instances of the typed
                ' table rather than plain DataTables.
                Return New aaDORDAVIONotificationDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and the name-based Columns indexer returns Nothing for
                ' an unknown name. Renaming a column in InitClass therefore needs the same rename
                ' here, or the matching getter returns Nothing.
                Me.columnqNotificationID = MyBase.Columns("qNotificationID")
                Me.columnU_ID = MyBase.Columns("U_ID")
                Me.columnTitle = MyBase.Columns("Title")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets the ItemArray positions used by
                ' AddaaDORDAVIONotificationRow: qNotificationID, U_ID, Title, Message, KeyInDate,
                ' KeyInBy.
                Me.columnqNotificationID = New Global.System.Data.DataColumn("qNotificationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqNotificationID)
                Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnU_ID)
                Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTitle)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final true marks the constraint as the primary key, which
                ' FindByqNotificationID depends on. The column is also flagged Unique a few lines
                ' below, so the key rule is set both ways.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqNotificationID}, true))
                ' With seed -1 and step -1, locally added rows get -1, -2, -3 and so on. These
                ' stay negative and cannot equal any positive id a loaded row already carries.
                Me.columnqNotificationID.AutoIncrement = true
                Me.columnqNotificationID.AutoIncrementSeed = -1
                Me.columnqNotificationID.AutoIncrementStep = -1
                Me.columnqNotificationID.AllowDBNull = false
                ' ReadOnly stops code from assigning the key once a row is in the table. New
                ' values come only from the auto-increment or from loaded data.
                Me.columnqNotificationID.ReadOnly = true
                Me.columnqNotificationID.Unique = true
                Me.columnU_ID.AllowDBNull = false
                Me.columnU_ID.MaxLength = 50
                Me.columnTitle.AllowDBNull = false
                Me.columnTitle.MaxLength = 100
                Me.columnMessage.AllowDBNull = false
                ' This is Integer.MaxValue, so Message has no practical length limit, unlike the
                ' 50 and 100 character caps on the other string columns.
                Me.columnMessage.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotificationRow() As aaDORDAVIONotificationRow
                ' Returns a detached row with the key already drawn from the auto-increment. It
                ' joins the table only when passed to AddaaDORDAVIONotificationRow.
                Return CType(Me.NewRow,aaDORDAVIONotificationRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is built here. This keeps the casts to
                ' aaDORDAVIONotificationRow in NewRow and Item valid.
                Return New aaDORDAVIONotificationRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use, so row arrays it allocates are of
                ' the typed row class.
                Return GetType(aaDORDAVIONotificationRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed ones. The check on the event's hidden backing delegate skips
                ' building event args when nothing is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIONotificationRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowChanged(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing is raised before the new values are committed. An exception thrown by a
                ' subscriber propagates out of the edit in progress.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIONotificationRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowChanging(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already in the Deleted state here, so its current-version values can
                ' no longer be read. Only original-version values remain readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIONotificationRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowDeleted(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values are still readable, so this is the point
                ' to inspect a row before it is deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIONotificationRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowDeleting(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotificationRow(ByVal row As aaDORDAVIONotificationRow)
                ' Rows.Remove deletes the row and accepts the change at once, so a later adapter
                ' update never sees the deletion. Use the row's Delete method when the removal
                ' must reach the database.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' This is the XmlSchemaProvider method: the returned type allows any XML Schema
                ' elements followed by one required diffgram element. The namespace and
                ' tableTypeName attributes identify the table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIONotificationDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema goes into xs only when xs has no schema under this namespace
                ' that is byte-identical. This keeps repeated calls from adding the same schema
                ' twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each existing schema is written into s2 for comparison. SetLength(0)
                        ' clears the previous candidate so leftover bytes never pad a shorter
                        ' schema.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths must match before any bytes are compared. A 1200-byte schema
                            ' is never compared against one of 1180 bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams before comparing. If two schemas
                                ' first differ at byte 40, the loop stops with s1.Position at 41,
                                ' short of the length, so they count as different.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The method
                                ' returns without adding a duplicate, and the Finally block still
                                ' closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema matched, or when the namespace was absent from xs
                ' altogether.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIONotification_FunctionRolePdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_FunctionRolePdfRow)
            
            ''' <summary>
            ''' Bound by InitClass when a new table is built and by InitVars after deserialization.
            ''' They are read through qFunctionColumn and qRoleIDColumn.
            ''' </summary>
            Private columnqFunction As Global.System.Data.DataColumn
            
            Private columnqRoleID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs. BeginInit and EndInit bracket the schema
                ' setup so that initialization is completed once, at EndInit.
                Me.TableName = "aaDORDAVIONotification_FunctionRolePdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two distinct CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet's values are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized data. InitVars then
                ' points the column fields at the restored columns, since InitClass is not run on
                ' this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFunctionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFunction
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRoleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRoleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast holds only for rows this table created as the typed row class. An
            ''' out-of-range index fails in the Rows collection first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotification_FunctionRolePdfRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIONotification_FunctionRolePdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers receive the typed row and its DataRowAction. Changing fires before a change
            ''' is committed and Changed fires after it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowChanging As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowChanged As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
