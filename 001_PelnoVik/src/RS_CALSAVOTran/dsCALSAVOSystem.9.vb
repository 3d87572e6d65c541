' Defines two typed tables nested inside the dsCALSAVOSystem dataset: a notification table keyed
' by an auto-numbered integer, and a table exposing qFunction and qRoleID columns. The
' notification table builds its six columns and constraints in InitClass and rebinds its column
' fields by name in InitVars after cloning. It also turns the base DataTable row events into typed
' events. Rows come from NewRow, which routes through NewRowFromBuilder so each one is a typed
' row, and are then filled and added through the Add overloads. GetTypedTableSchema supplies the
' XML schema used for serialization, and it adds the dataset schema to the schema set only when a
' byte-identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class aaDORDAVIONotificationDataTable
            Inherits TypedTableBase(Of aaDORDAVIONotificationRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As DataColumn
                Get
                    ' Returns the cached column object set by InitClass or InitVars, which is the
                    ' same DataColumn held in the table's Columns collection.
                    Return Me.columnU_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TitleColumn() As DataColumn
                Get
                    Return Me.columnTitle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotificationRow
                Get
                    ' The cast cannot fail because NewRowFromBuilder makes every row of this table
                    ' a typed row; an index outside 0 to Count-1 throws from the row collection.
                    Return CType(Me.Rows(index),aaDORDAVIONotificationRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotificationRow(ByVal row As aaDORDAVIONotificationRow)
                ' The row must be detached and belong to this table; adding enforces the non-null
                ' and length rules set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotificationRow(ByVal U_ID As String, ByVal Title As String, ByVal Message As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIONotificationRow
                Dim rowaaDORDAVIONotificationRow As aaDORDAVIONotificationRow = CType(Me.NewRow,aaDORDAVIONotificationRow)
                ' Positions follow the column order in InitClass; the leading Nothing is skipped
                ' by ItemArray, so the auto-increment value NewRow already gave qNotificationID is
                ' kept (the first row gets -1, the next -2).
                Dim columnValuesArray() As Object = New Object() {Nothing, U_ID, Title, Message, KeyInDate, KeyInBy}
                rowaaDORDAVIONotificationRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIONotificationRow)
                Return rowaaDORDAVIONotificationRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqNotificationID(ByVal qNotificationID As Integer) As aaDORDAVIONotificationRow
                ' Find works because InitClass makes qNotificationID the primary key; it returns
                ' Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qNotificationID}),aaDORDAVIONotificationRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone produces this typed class through CreateInstance; InitVars then
                ' points the column fields at the columns found by name in the clone.
                Dim cln As aaDORDAVIONotificationDataTable = CType(MyBase.Clone,aaDORDAVIONotificationDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy logic produce this typed table rather than a plain
                ' DataTable.
                Return New aaDORDAVIONotificationDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by name, so a renamed or missing column leaves its field as
                ' Nothing instead of throwing here.
                Me.columnqNotificationID = MyBase.Columns("qNotificationID")
                Me.columnU_ID = MyBase.Columns("U_ID")
                Me.columnTitle = MyBase.Columns("Title")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the ItemArray positions used when
                ' adding rows: 0 qNotificationID, 1 U_ID, 2 Title, 3 Message, 4 KeyInDate, 5
                ' KeyInBy.
                Me.columnqNotificationID = New DataColumn("qNotificationID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqNotificationID)
                Me.columnU_ID = New DataColumn("U_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnU_ID)
                Me.columnTitle = New DataColumn("Title", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTitle)
                Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument marks this constraint as the primary key, which is what
                ' Rows.Find in FindByqNotificationID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqNotificationID}, true))
                ' With seed -1 and step -1, rows created in this table are numbered -1, -2, -3 and
                ' so on, staying apart from zero and positive key values.
                Me.columnqNotificationID.AutoIncrement = true
                Me.columnqNotificationID.AutoIncrementSeed = -1
                Me.columnqNotificationID.AutoIncrementStep = -1
                Me.columnqNotificationID.AllowDBNull = false
                ' Read-only stops later assignment to the key through the row; only the
                ' auto-increment or loaded value stands.
                Me.columnqNotificationID.ReadOnly = true
                Me.columnqNotificationID.Unique = true
                ' Each of the remaining columns rejects DBNull, so a row added without U_ID,
                ' Title, Message, KeyInDate or KeyInBy fails with a null-value error.
                Me.columnU_ID.AllowDBNull = false
                ' A string longer than 50 characters assigned to U_ID is rejected when set;
                ' KeyInBy has the same limit and Title allows 100.
                Me.columnU_ID.MaxLength = 50
                Me.columnTitle.AllowDBNull = false
                Me.columnTitle.MaxLength = 100
                Me.columnMessage.AllowDBNull = false
                ' Integer.MaxValue here leaves Message effectively without a length limit.
                Me.columnMessage.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotificationRow() As aaDORDAVIONotificationRow
                ' The returned row is detached and already holds its negative auto-increment key;
                ' it joins the table only after it is passed to the Add method.
                Return CType(Me.NewRow,aaDORDAVIONotificationRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by the base NewRow, which is why every row this table creates is an
                ' aaDORDAVIONotificationRow.
                Return New aaDORDAVIONotificationRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays.
                Return GetType(aaDORDAVIONotificationRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handlers for RowChanged run first, then typed subscribers receive the same
                ' row and action cast to the typed row.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIONotificationRowChanged(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed; an exception thrown by any handler stops
                ' the change.
                RaiseEvent aaDORDAVIONotificationRowChanging(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Raised after a row is marked Deleted, once the base RowDeleted handlers have
                ' run.
                RaiseEvent aaDORDAVIONotificationRowDeleted(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before deletion; a handler that throws prevents the row from being
                ' deleted.
                RaiseEvent aaDORDAVIONotificationRowDeleting(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotificationRow(ByVal row As aaDORDAVIONotificationRow)
                ' Remove takes the row out entirely, so unlike Delete it leaves no Deleted-state
                ' row behind to be sent in a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type the XML serializer uses for this table: a sequence that
                ' allows schema content and diffgram content, plus fixed namespace and
                ' tableTypeName attributes.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' Zero or more elements from the XML Schema namespace, validated laxly, carry the
                ' inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' At least one element from the diffgram namespace must follow, which carries the
                ' row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing this attribute to the dataset's namespace ties the serialized table to
                ' this dataset type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIONotificationDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs at most once per target namespace content; the
                ' branch below checks for an identical copy first.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' Our schema is written to s1 once; each existing schema with the same
                        ' target namespace is rewritten into s2, which is reset with SetLength(0)
                        ' before every write.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step and stops at the end of s1 or at
                                ' the first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and the type is returned without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early Return above, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs lacks the namespace or holds no byte-identical schema for it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIONotification_FunctionRolePdfDataTable
            Inherits TypedTableBase(Of aaDORDAVIONotification_FunctionRolePdfRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass builds the columns; BeginInit and EndInit
                ' bracket that build.
                Me.TableName = "aaDORDAVIONotification_FunctionRolePdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet; each setting is copied only when it
                ' differs from the dataset's value, so matching ones keep following the dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Only table-level settings are taken from the source; no columns or rows are
                ' copied by this constructor.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFunctionColumn() As DataColumn
                Get
                    ' Returns the cached column field, which stays Nothing until InitClass or
                    ' InitVars has assigned it.
                    Return Me.columnqFunction
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRoleIDColumn() As DataColumn
                Get
                    Return Me.columnqRoleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Like the notification table's Count, this includes rows still marked
                    ' Deleted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotification_FunctionRolePdfRow
                Get
                    ' An index outside 0 to Count-1 throws from the row collection before the cast
                    ' is reached.
                    Return CType(Me.Rows(index),aaDORDAVIONotification_FunctionRolePdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers attach with this table's own handler delegate rather than the base
            ''' DataRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowChanging As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowChanged As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
