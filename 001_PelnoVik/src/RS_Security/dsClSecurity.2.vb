' Defines typed tables inside the dsClSecurity data set: an authentication log table with seven
' columns keyed by qAutEvent_ID, and the shared schema logic that lets each table describe itself
' as XML. A log table built with New creates its columns in InitClass and caches them in fields. A
' table restored from serialization or cloned instead finds its columns by name in InitVars, so
' both paths end with the same cached DataColumn references. Row adds, removals and change
' notifications go through the base DataTable, and the On* overrides re-raise them as typed
' events. GetTypedTableSchema returns the XML type of a table and adds the data set's schema to
' the given schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_Security
Partial Public Class dsClSecurity
    Inherits DataSet
    
    Public Partial Class _UserPermissionDataTable
        Inherits TypedTableBase(Of _UserPermissionRow)
        
        ''' <summary>
        ''' Returns a complex type made of a lax wildcard for XML Schema content and one lax
        ''' DiffGram element. It adds the dsClSecurity schema to xs unless a byte-for-byte identical
        ''' schema with the same target namespace is already there, so repeated calls for several
        ''' tables register it once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A new, empty dsClSecurity is made only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsClSecurity = New dsClSecurity()
            ' First particle: any number of elements from the XML Schema namespace (MinOccurs 0,
            ' MaxOccurs Decimal.MaxValue, which means unbounded). Lax processing validates an
            ' element only when a declaration for it is available.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second particle: exactly one element from the DiffGram namespace, since MinOccurs is
            ' 1 and MaxOccurs keeps its default of 1.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes are fixed values, so a reader can tie the XML back to this data
            ' set's namespace and to the typed table class.
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_UserPermissionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This full data set schema is the one compared against xs and, failing a match, added
            ' to it.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas for this target
            ' namespace; otherwise control goes straight to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As New IO.MemoryStream()
                Dim s2 As New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once into s1, and each candidate from xs is
                    ' written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first; otherwise a
                        ' shorter candidate would keep trailing bytes from the one before.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot match, so only equal lengths are
                        ' compared byte by byte. This also keeps s2.ReadByte within the data.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left them at their ends.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while bytes agree, stopping at the
                            ' first mismatch or at the end of s1. Example: two 500-byte writes
                            ' that differ at offset 120 stop with s1.Position at 121, not 500.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the identical
                            ' schema is already registered and is not added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace or none matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _UserAuthenticationLogDataTable
        Inherits TypedTableBase(Of _UserAuthenticationLogRow)
        
        ''' <summary>
        ''' Cached column references, filled by InitClass for a new table or by InitVars after
        ''' deserialization or cloning. The column properties return these fields rather than
        ''' looking columns up by name.
        ''' </summary>
        Private columnqAutEvent_ID As DataColumn
        
        Private columnEvent_Time As DataColumn
        
        Private columnEvent_Type As DataColumn
        
        Private columnEvent_Details As DataColumn
        
        Private columnU_ID As DataColumn
        
        Private columnIP_Address As DataColumn
        
        Private columnMachine_Name As DataColumn
        
        ''' <summary>
        ''' The table name is set first, then InitClass runs between BeginInit and EndInit so
        ''' columns and constraints are added as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_UserAuthenticationLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but not its columns or rows. The
        ''' source must belong to a data set, because table.DataSet is read without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are taken over only where the source differs
            ' from its data set. Otherwise this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by object reference.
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
        ''' The base constructor restores columns and rows from info. InitVars then binds the cached
        ''' fields by name; InitClass is not run, because the columns already exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field; it is Nothing if neither InitClass nor
        ''' InitVars has bound it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAutEvent_IDColumn() As DataColumn
            Get
                Return Me.columnqAutEvent_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Event_TimeColumn() As DataColumn
            Get
                Return Me.columnEvent_Time
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Event_TypeColumn() As DataColumn
            Get
                Return Me.columnEvent_Type
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Event_DetailsColumn() As DataColumn
            Get
                Return Me.columnEvent_Details
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property U_IDColumn() As DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IP_AddressColumn() As DataColumn
            Get
                Return Me.columnIP_Address
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Machine_NameColumn() As DataColumn
            Get
                Return Me.columnMachine_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from designer property grids; the value is simply
        ''' Rows.Count.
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
        ''' An index outside 0 to Count-1 fails in the row collection. The cast holds because
        ''' NewRowFromBuilder builds every row of this table as a _UserAuthenticationLogRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As _UserAuthenticationLogRow
            Get
                Return CType(Me.Rows(index),_UserAuthenticationLogRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the On* overrides below
        ''' after the base handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _UserAuthenticationLogRowChanging As _UserAuthenticationLogRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _UserAuthenticationLogRowChanged As _UserAuthenticationLogRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _UserAuthenticationLogRowDeleting As _UserAuthenticationLogRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _UserAuthenticationLogRowDeleted As _UserAuthenticationLogRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already made by this table, such as one from New_UserAuthenticationLogRow.
        ''' Rows.Add checks the unique key and the non-null rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_UserAuthenticationLogRow(ByVal row As _UserAuthenticationLogRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. ItemArray assigns by position, so the
        ''' parameter order must stay in step with the column order in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_UserAuthenticationLogRow(ByVal qAutEvent_ID As String, ByVal Event_Time As Date, ByVal Event_Type As String, ByVal Event_Details As String, ByVal U_ID As String, ByVal IP_Address As String, ByVal Machine_Name As String) As _UserAuthenticationLogRow
            Dim row_UserAuthenticationLogRow As _UserAuthenticationLogRow = CType(Me.NewRow,_UserAuthenticationLogRow)
            Dim columnValuesArray() As Object = New Object() {qAutEvent_ID, Event_Time, Event_Type, Event_Details, U_ID, IP_Address, Machine_Name}
            ' Values are checked against their columns here. For example, a 30-character
            ' Event_Type exceeds its MaxLength of 25 and is refused before the row is added; a
            ' duplicate qAutEvent_ID fails later, in Rows.Add.
            row_UserAuthenticationLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_UserAuthenticationLogRow)
            Return row_UserAuthenticationLogRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key, which InitClass sets to qAutEvent_ID, and returns
        ''' Nothing when no row has the given ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqAutEvent_ID(ByVal qAutEvent_ID As String) As _UserAuthenticationLogRow
            Return CType(Me.Rows.Find(New Object() {qAutEvent_ID}),_UserAuthenticationLogRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema but not
            ' the column fields. InitVars must then bind them, or the copy's column properties
            ' would return Nothing.
            Dim cln As _UserAuthenticationLogDataTable = CType(MyBase.Clone,_UserAuthenticationLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base clone and copy operations produce this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New _UserAuthenticationLogDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups go by column name, so they depend on the names used in InitClass. A name
            ' that matches no column leaves its field Nothing instead of raising an error here.
            Me.columnqAutEvent_ID = MyBase.Columns("qAutEvent_ID")
            Me.columnEvent_Time = MyBase.Columns("Event_Time")
            Me.columnEvent_Type = MyBase.Columns("Event_Type")
            Me.columnEvent_Details = MyBase.Columns("Event_Details")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnIP_Address = MyBase.Columns("IP_Address")
            Me.columnMachine_Name = MyBase.Columns("Machine_Name")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the parameters of
            ' Add_UserAuthenticationLogRow, which fills them by position. Each column maps to an
            ' XML element when serialized.
            Me.columnqAutEvent_ID = New DataColumn("qAutEvent_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAutEvent_ID)
            Me.columnEvent_Time = New DataColumn("Event_Time", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Time)
            Me.columnEvent_Type = New DataColumn("Event_Type", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Type)
            Me.columnEvent_Details = New DataColumn("Event_Details", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvent_Details)
            Me.columnU_ID = New DataColumn("U_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnIP_Address = New DataColumn("IP_Address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Address)
            Me.columnMachine_Name = New DataColumn("Machine_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachine_Name)
            ' The true argument makes this unique constraint the table's primary key, which
            ' FindByqAutEvent_ID relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAutEvent_ID}, true))
            ' Every column rejects DBNull, so a row needs all seven values before it can join the
            ' table.
            Me.columnqAutEvent_ID.AllowDBNull = false
            Me.columnqAutEvent_ID.Unique = true
            ' MaxLength counts characters: a 20-character qAutEvent_ID exceeds the limit of 19 and
            ' is refused.
            Me.columnqAutEvent_ID.MaxLength = 19
            ' Event_Time is a DateTime column, so it has no length limit, only the non-null rule.
            Me.columnEvent_Time.AllowDBNull = false
            Me.columnEvent_Type.AllowDBNull = false
            Me.columnEvent_Type.MaxLength = 25
            Me.columnEvent_Details.AllowDBNull = false
            Me.columnEvent_Details.MaxLength = 4000
            Me.columnU_ID.AllowDBNull = false
            Me.columnU_ID.MaxLength = 50
            Me.columnIP_Address.AllowDBNull = false
            Me.columnIP_Address.MaxLength = 50
            Me.columnMachine_Name.AllowDBNull = false
            Me.columnMachine_Name.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It joins the table only when passed to
        ''' Add_UserAuthenticationLogRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_UserAuthenticationLogRow() As _UserAuthenticationLogRow
            Return CType(Me.NewRow,_UserAuthenticationLogRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to build each row, which is why the casts to _UserAuthenticationLogRow
        ''' elsewhere in the class hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _UserAuthenticationLogRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type that the base class uses when it creates arrays of rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_UserAuthenticationLogRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so DataTable.RowChanged subscribers hear of the change
        ''' before the typed event. The typed event, read through the backing field Visual Basic
        ''' creates for it, is raised only when it has handlers and carries the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._UserAuthenticationLogRowChangedEvent) Is Nothing) Then
                RaiseEvent _UserAuthenticationLogRowChanged(Me, New _UserAuthenticationLogRowChangeEvent(CType(e.Row,_UserAuthenticationLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The same pattern, before the change is applied, so typed handlers see the row ahead of
        ''' the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._UserAuthenticationLogRowChangingEvent) Is Nothing) Then
                RaiseEvent _UserAuthenticationLogRowChanging(Me, New _UserAuthenticationLogRowChangeEvent(CType(e.Row,_UserAuthenticationLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The same pattern after a deletion, wrapping the deleted row and its action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._UserAuthenticationLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent _UserAuthenticationLogRowDeleted(Me, New _UserAuthenticationLogRowChangeEvent(CType(e.Row,_UserAuthenticationLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The same pattern for a pending deletion; handlers run before the row is marked deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._UserAuthenticationLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent _UserAuthenticationLogRowDeleting(Me, New _UserAuthenticationLogRowChangeEvent(CType(e.Row,_UserAuthenticationLogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so no deleted row is left
        ''' for a later update to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_UserAuthenticationLogRow(ByVal row As _UserAuthenticationLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works like the _UserPermissionDataTable schema method except for the tableTypeName
        ''' value. The class's XmlSchemaProvider attribute names this method, so XML serialization
        ''' calls it to get this table's type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            Dim ds As dsClSecurity = New dsClSecurity()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixes tableTypeName to this class, so the XML type identifies the authentication log
            ' table.
            attribute2.FixedValue = "_UserAuthenticationLogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As above, the byte-for-byte comparison runs only when xs already has schemas for the
            ' data set's target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As New IO.MemoryStream()
                Dim s2 As New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' The candidate buffer is cleared before each write so earlier bytes
                        ' cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1; only a full
                            ' run to the end counts as a match.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' No identical copy was found, so the data set schema is registered here, and the type
            ' is returned either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _User_DashBoardDataTable
        Inherits TypedTableBase(Of _User_DashBoardRow)
        
        ''' <summary>
        ''' Follows the log table's constructor: the name is set, then InitClass runs between
        ''' BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_User_DashBoard"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
