' Defines two typed tables inside the dsCALSAVOSystem data set: one holds notification records
' keyed by an auto-numbered integer, and the other has qFunction and qRoleID columns. Each table
' keeps private fields that point at its columns. InitClass creates those columns for a new table,
' while InitVars finds them again by name after cloning or deserialization, so the two must use
' the same column names. Rows enter through the typed Add and New methods, and every change or
' delete passes through overridden handlers that raise a typed event only when a listener is
' attached. For XML serialization, GetTypedTableSchema describes the table and adds the data set's
' schema to the caller's set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIONotificationDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotificationRow)
            
            ''' <summary>
            ''' Returns the field that InitClass or InitVars bound to the table's U_ID column; until
            ''' one of them has run, this returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnU_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTitle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted, so it can differ from the number of live records.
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
            ''' Casts the base row to the typed row; an index outside 0 to Count-1 throws instead of
            ''' returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotificationRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIONotificationRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are raised only from the OnRow overrides further down, after
            ''' the base DataTable handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowChanging As aaDORDAVIONotificationRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowChanged As aaDORDAVIONotificationRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowDeleting As aaDORDAVIONotificationRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotificationRowDeleted As aaDORDAVIONotificationRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table, for example through
            ''' NewaaDORDAVIONotificationRow; a row that already belongs to another table is
            ''' rejected by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotificationRow(ByVal row As aaDORDAVIONotificationRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotificationRow(ByVal U_ID As String, ByVal Title As String, ByVal Message As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIONotificationRow
                ' NewRow goes through NewRowFromBuilder, so the cast cannot fail, and the
                ' auto-increment key is already assigned on the new row.
                Dim rowaaDORDAVIONotificationRow As aaDORDAVIONotificationRow = CType(Me.NewRow,aaDORDAVIONotificationRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, U_ID, Title, Message, KeyInDate, KeyInBy}
                rowaaDORDAVIONotificationRow.ItemArray = columnValuesArray
                ' Constraints are checked here: a DBNull in any of the non-nullable columns or a
                ' duplicate key makes the add throw, and the row is then not in the table.
                Me.Rows.Add(rowaaDORDAVIONotificationRow)
                Return rowaaDORDAVIONotificationRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqNotificationID(ByVal qNotificationID As Integer) As aaDORDAVIONotificationRow
                ' Searches the primary key set up by Constraint1 in InitClass and returns Nothing
                ' when no row has that key, for example FindByqNotificationID(5) on a table
                ' holding only -1 and -2.
                Return CType(Me.Rows.Find(New Object() {qNotificationID}),aaDORDAVIONotificationRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, which is why the cast to
                ' the typed table holds.
                Dim cln As aaDORDAVIONotificationDataTable = CType(MyBase.Clone,aaDORDAVIONotificationDataTable)
                ' Re-points the column fields at the clone's own columns; without this, the
                ' accessors would return nothing usable or the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base-class operations that need a fresh table, such as Clone, produce this
                ' typed class instead of a plain DataTable.
                Return New aaDORDAVIONotificationDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                ' Column creation order sets ItemArray order: key, U_ID, Title, Message,
                ' KeyInDate, KeyInBy. The array in AddaaDORDAVIONotificationRow must match this order.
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
                ' The final True makes this unique constraint the table's primary key, which is
                ' what Rows.Find in FindByqNotificationID relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqNotificationID}, true))
                Me.columnqNotificationID.AutoIncrement = true
                ' Seed -1 and step -1 number new rows -1, -2, -3 and so on, so keys made in memory
                ' are always negative.
                Me.columnqNotificationID.AutoIncrementSeed = -1
                Me.columnqNotificationID.AutoIncrementStep = -1
                Me.columnqNotificationID.AllowDBNull = false
                ' After a row is added, assigning to this column throws, so the key can only come
                ' from auto-increment or from loading data.
                Me.columnqNotificationID.ReadOnly = true
                Me.columnqNotificationID.Unique = true
                Me.columnU_ID.AllowDBNull = false
                ' Strings longer than MaxLength are rejected when assigned. For example, a
                ' 51-character U_ID throws, and the same check applies to Title at 100 and KeyInBy
                ' at 50.
                Me.columnU_ID.MaxLength = 50
                Me.columnTitle.AllowDBNull = false
                Me.columnTitle.MaxLength = 100
                Me.columnMessage.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Message has in practice no length limit.
                Me.columnMessage.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotificationRow() As aaDORDAVIONotificationRow
                ' Returns a detached row that already has its negative key. It is not part of Rows
                ' until it is passed to AddaaDORDAVIONotificationRow.
                Return CType(Me.NewRow,aaDORDAVIONotificationRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Through this override, NewRow and loads create typed rows, so the casts to
                ' aaDORDAVIONotificationRow elsewhere succeed.
                Return New aaDORDAVIONotificationRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the typed base class which row class the table holds; it must match the
                ' class that NewRowFromBuilder builds.
                Return GetType(aaDORDAVIONotificationRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so DataTable's own RowChanged listeners are
                ' notified before the typed event.
                MyBase.OnRowChanged(e)
                ' VB's hidden event field is Nothing when no handler is attached, and the check
                ' skips building the typed event arguments in that case.
                If (Not (Me.aaDORDAVIONotificationRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowChanged(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied, and an exception thrown by a typed handler
                ' reaches the code that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIONotificationRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowChanging(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a delete has been recorded; the row is then in the Deleted state,
                ' so reading its current column values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIONotificationRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowDeleted(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIONotificationRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotificationRowDeleting(Me, New aaDORDAVIONotificationRowChangeEvent(CType(e.Row,aaDORDAVIONotificationRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotificationRow(ByVal row As aaDORDAVIONotificationRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so later change tracking does not see it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set instance supplies the namespace and the full schema; its rows
                ' are never used.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue acts as an unbounded maxOccurs for the schema content.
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
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The schema is added only once: when the target namespace is already in the set,
                ' each schema there is compared with this one before deciding.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes this schema once into s1, so each candidate in the set can be
                        ' compared with it as bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is cut back to empty before
                            ' the next schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length already proves the schemas differ, so only
                            ' equal-length outputs are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte. For
                                ' example, with two 1200-byte streams that differ at byte 300,
                                ' Position ends at 301, not 1200.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema matched byte for
                ' byte, so the data set's schema is added to the set.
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
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_FunctionRolePdfRow)
            
            ''' <summary>
            ''' Like the first table's column fields, these are bound by InitClass for a new table
            ''' or by InitVars after deserialization.
            ''' </summary>
            Private columnqFunction As Global.System.Data.DataColumn
            
            Private columnqRoleID As Global.System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIONotification_FunctionRolePdf"
                ' BeginInit and EndInit bracket InitClass, so the column and constraint setup is
                ' applied as one unit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString names, not as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Rebuilds the table's columns and rows from serialized data, after which InitVars
                ' binds the column fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFunctionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFunction
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRoleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRoleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes rows marked Deleted that have not yet been accepted, as Rows.Count
                    ' does.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotification_FunctionRolePdfRow
                Get
                    ' An index outside 0 to Count-1 throws; a valid index returns the row cast to
                    ' the typed class.
                    Return CType(Me.Rows(index),aaDORDAVIONotification_FunctionRolePdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These typed row events are meant for listeners that want typed rows instead of
            ''' handling the base DataTable events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowChanging As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowChanged As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
