' Defines two typed tables nested in the dsCALSAVOSystem DataSet: one keyed on a qFunction and
' qRoleID pair of strings, and one holding a single U_ID string column. Each table builds its
' columns in InitClass. InitVars re-reads the cached column fields by name whenever the columns
' come from elsewhere, such as after Clone or deserialization. NewRowFromBuilder makes every base
' NewRow return the typed row class, and the typed indexers, Find and event casts depend on that.
' The OnRow overrides pass base row events on as typed events. GetTypedTableSchema gives XML
' serialization a schema type and adds the DataSet schema to the schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIONotification_FunctionRolePdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_FunctionRolePdfRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before the row is marked deleted, so handlers still see
            ''' the row's current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowDeleting As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has entered the Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowDeleted As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row made by this table's NewRow. Rows.Add throws if the row already
            ''' belongs to a table or breaks Constraint1, meaning a repeated qFunction and qRoleID
            ''' pair or a null in either column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotification_FunctionRolePdfRow(ByVal row As aaDORDAVIONotification_FunctionRolePdfRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, and returns it so the caller can keep
            ''' a reference to the attached row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotification_FunctionRolePdfRow(ByVal qFunction As String, ByVal qRoleID As String) As aaDORDAVIONotification_FunctionRolePdfRow
                Dim rowaaDORDAVIONotification_FunctionRolePdfRow As aaDORDAVIONotification_FunctionRolePdfRow = CType(Me.NewRow,aaDORDAVIONotification_FunctionRolePdfRow)
                ' ItemArray fills columns by position, so this order must match the order in which
                ' InitClass adds the columns: qFunction first, then qRoleID.
                Dim columnValuesArray() As Object = New Object() {qFunction, qRoleID}
                rowaaDORDAVIONotification_FunctionRolePdfRow.ItemArray = columnValuesArray
                ' A repeated key fails here, for example adding ("A", "R1") twice, and the second
                ' row is not added.
                Me.Rows.Add(rowaaDORDAVIONotification_FunctionRolePdfRow)
                Return rowaaDORDAVIONotification_FunctionRolePdfRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the table's primary key, which Constraint1 sets because it is
            ''' created with isPrimaryKey true.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFunctionqRoleID(ByVal qFunction As String, ByVal qRoleID As String) As aaDORDAVIONotification_FunctionRolePdfRow
                ' The key values must follow the key's column order. When no row matches, Find
                ' returns Nothing and the cast passes Nothing through.
                Return CType(Me.Rows.Find(New Object() {qFunction, qRoleID}),aaDORDAVIONotification_FunctionRolePdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance from CreateInstance.
                ' InitVars then points the cached column fields at the columns the clone actually
                ' holds, so typed accessors on the clone do not reach the original's columns.
                Dim cln As aaDORDAVIONotification_FunctionRolePdfDataTable = CType(MyBase.Clone,aaDORDAVIONotification_FunctionRolePdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new table, so clones stay of this
                ' typed class and not a plain DataTable.
                Return New aaDORDAVIONotification_FunctionRolePdfDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up columns that already exist by name instead of creating them. A name absent
            ''' from Columns leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFunction = MyBase.Columns("qFunction")
                Me.columnqRoleID = MyBase.Columns("qRoleID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Adding the columns in this order fixes their ItemArray positions, which the Add
                ' overload that takes values depends on.
                Me.columnqFunction = New Global.System.Data.DataColumn("qFunction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFunction)
                Me.columnqRoleID = New Global.System.Data.DataColumn("qRoleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRoleID)
                ' Makes the qFunction and qRoleID pair both unique and the primary key.
                ' FindByqFunctionqRoleID needs that key, and duplicate pairs are rejected when a
                ' row is added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFunction, Me.columnqRoleID}, true))
                Me.columnqFunction.AllowDBNull = false
                ' A string value longer than 50 characters is rejected with an exception when it
                ' is assigned to the column.
                Me.columnqFunction.MaxLength = 50
                Me.columnqRoleID.AllowDBNull = false
                Me.columnqRoleID.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotification_FunctionRolePdfRow() As aaDORDAVIONotification_FunctionRolePdfRow
                ' Returns a detached row with the columns' default values. It still has to be
                ' passed to AddaaDORDAVIONotification_FunctionRolePdfRow to join the table.
                Return CType(Me.NewRow,aaDORDAVIONotification_FunctionRolePdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, so each row this table creates is the typed row
                ' class. That makes every CType to the row type in this class succeed.
                Return New aaDORDAVIONotification_FunctionRolePdfRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class to use when it builds typed row arrays.
                Return GetType(aaDORDAVIONotification_FunctionRolePdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so the untyped RowChanged event fires before the
                ' typed one.
                MyBase.OnRowChanged(e)
                ' The implicit event field is Nothing when no handler is subscribed, so no typed
                ' event args are built when nobody is listening.
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowChanged(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Handlers of the typed Changing event can still throw to abort the change,
                ' because this runs before the change is committed to the row.
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowChanging(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' e.Row is already in the Deleted state here, so reading its current-version
                ' values from a handler throws.
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowDeleted(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Runs while the row can still be read, so handlers that need the values of a row
                ' being deleted belong on this event.
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowDeleting(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotification_FunctionRolePdfRow(ByVal row As aaDORDAVIONotification_FunctionRolePdfRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted. No pending deletion is left for a later save, unlike calling Delete on
                ' the row.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema type for XML serialization of the table through
            ''' XmlSchemaProviderAttribute. The type's content is an open sequence and two fixed
            ''' attributes. The full DataSet schema is added to the caller's set so that the
            ''' referenced types resolve.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A temporary DataSet instance provides both the namespace value and the complete
                ' schema to register.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace="http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs=New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs, so any
                ' number of schema elements may precede the diffgram.
                any1.MaxOccurs=Decimal.MaxValue
                any1.ProcessContents=Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace="urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one element from the diffgram namespace is required after the optional
                ' schema elements.
                any2.MinOccurs=New Decimal(1)
                any2.ProcessContents=Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name="namespace"
                attribute1.FixedValue=ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name="tableTypeName"
                ' The fixed tableTypeName lets a schema reader match the serialized type back to
                ' this table class.
                attribute2.FixedValue="aaDORDAVIONotification_FunctionRolePdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding a second copy of a schema already in the set would conflict, so schemas
                ' with the same target namespace are checked first.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate in the
                        ' set is compared against those bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated so that every candidate is written into an empty
                            ' stream and compared from its first byte.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end. For two equal-length writes that differ only at
                                ' the last byte, the loop stops there after reading it.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end with every byte equal means an identical schema
                                ' is already registered.
                                If (s1.Position = s1.Length) Then
                                    ' Returns without adding, which leaves the set unchanged.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well, so both memory streams are closed on
                        ' every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte, so
                ' the DataSet schema is added exactly here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIONotification_UserListDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_UserListRow)
            
            ''' <summary>
            ''' Cached by InitClass or InitVars. It stays Nothing until one of them has run.
            ''' </summary>
            Private columnU_ID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIONotification_UserList"
                ' BeginInit and EndInit bracket the column setup, so the table is built as a
                ' single initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the owning DataSet's, so a
                ' matching setting is left to follow the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects with the
                ' same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' only has to bind the cached field to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column, so callers can use it as a column reference
                    ' without a name lookup.
                    Return Me.columnU_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until changes are accepted, so
                    ' this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotification_UserListRow
                Get
                    ' An index outside 0 to Count minus 1 throws. The cast is valid because
                    ' NewRowFromBuilder builds every row as this type.
                    Return CType(Me.Rows(index),aaDORDAVIONotification_UserListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Fired from the base row-changing notifications for this table. Unlike the first
            ''' table, this table shows no overrides that raise it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowChanging As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowChanged As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowDeleting As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowDeleted As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotification_UserListRow(ByVal row As aaDORDAVIONotification_UserListRow)
                ' U_ID has no unique constraint, so the same U_ID can be added many times. Only a
                ' null value or an oversized string is rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotification_UserListRow(ByVal U_ID As String) As aaDORDAVIONotification_UserListRow
                Dim rowaaDORDAVIONotification_UserListRow As aaDORDAVIONotification_UserListRow = CType(Me.NewRow,aaDORDAVIONotification_UserListRow)
                ' The single value maps by position to U_ID, the only column InitClass creates.
                Dim columnValuesArray() As Object = New Object() {U_ID}
                rowaaDORDAVIONotification_UserListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIONotification_UserListRow)
                Return rowaaDORDAVIONotification_UserListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the other table, InitVars rebinds columnU_ID to the clone's own column
                ' after the base Clone copies the schema.
                Dim cln As aaDORDAVIONotification_UserListDataTable = CType(MyBase.Clone,aaDORDAVIONotification_UserListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets base routines such as Clone create this typed class.
                Return New aaDORDAVIONotification_UserListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name lookup only. It assumes a U_ID column already exists, and otherwise the
                ' field is left Nothing.
                Me.columnU_ID = MyBase.Columns("U_ID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The table has no constraints and no primary key, so rows cannot be looked up
                ' with Rows.Find and duplicate U_ID values are kept.
                Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnU_ID)
                ' Null U_ID values are refused, and values longer than 50 characters are rejected
                ' when assigned.
                Me.columnU_ID.AllowDBNull = false
                Me.columnU_ID.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotification_UserListRow() As aaDORDAVIONotification_UserListRow
                ' The new row is detached. It joins the table only after
                ' AddaaDORDAVIONotification_UserListRow is called.
                Return CType(Me.NewRow,aaDORDAVIONotification_UserListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes the base NewRow return the typed row class, which
                ' NewaaDORDAVIONotification_UserListRow and the indexer cast to.
                Return New aaDORDAVIONotification_UserListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, which uses it when building
                ' arrays of rows.
                Return GetType(aaDORDAVIONotification_UserListRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
