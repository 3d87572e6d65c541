' Defines typed DataTable classes nested in the dsCALSAVODer dataset, each holding attribute rows
' in five columns with string code, text and key-in fields and a key-in date. A table is built by
' InitClass, which adds the columns and their constraints. When a table is cloned or deserialized,
' InitVars instead rebinds the column fields by name to columns that already exist. Typed Add,
' Find, Remove and indexer members wrap the base Rows collection and cast to the typed row.
' Overridden row-change hooks pass base events on as typed events. GetTypedTableSchema publishes
' an XML schema type for the table and adds the dataset schema to a schema set unless a
' byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RenvaNor
Partial Public Class dsCALSAVODer
    Inherits DataSet
    
    Partial Public Class aaDerAttributeCodeCalsavoDataTable
        Inherits TypedTableBase(Of aaDerAttributeCodeCalsavoRow)
        
        
        
        
        
        ''' <summary>
        ''' Adds a row that was created but not yet attached, usually by
        ''' NewaaDerAttributeCodeCalsavoRow; Rows.Add checks the constraints set in InitClass, so a
        ''' null or repeated AttributeCode throws and the row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDerAttributeCodeCalsavoRow(ByVal row As aaDerAttributeCodeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDerAttributeCodeCalsavoRow( _
                    ByVal AttributeCode As String,  _
                    ByVal AttributeCodeType As String,  _
                    ByVal Description As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date) As aaDerAttributeCodeCalsavoRow
            ' NewRow returns a typed row because NewRowFromBuilder is overridden, so this cast
            ' holds.
            Dim rowaaDerAttributeCodeCalsavoRow As aaDerAttributeCodeCalsavoRow = CType(Me.NewRow,aaDerAttributeCodeCalsavoRow)
            ' Values are placed by position, so this order must match the column order in
            ' InitClass; for example ("A1", "T", "text", "user", date) fills AttributeCode,
            ' AttributeCodeType, Description, KeyInBy and KeyInDate in that order.
            Dim columnValuesArray() As Object = New Object() {AttributeCode, AttributeCodeType, Description, KeyInBy, KeyInDate}
            rowaaDerAttributeCodeCalsavoRow.ItemArray = columnValuesArray
            ' Constraints are checked here rather than when ItemArray is set, so a duplicate code
            ' fails at this call and Return is not reached.
            Me.Rows.Add(rowaaDerAttributeCodeCalsavoRow)
            Return rowaaDerAttributeCodeCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAttributeCode(ByVal AttributeCode As String) As aaDerAttributeCodeCalsavoRow
            ' Rows.Find searches the primary key, which is AttributeCode because Constraint1 is
            ' created as a primary key in InitClass; it returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {AttributeCode}),aaDerAttributeCodeCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance, but that
            ' instance's column fields are still unset, so InitVars must run before the column
            ' properties can be used.
            Dim cln As aaDerAttributeCodeCalsavoDataTable = CType(MyBase.Clone,aaDerAttributeCodeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone and Copy create their new table through this method; returning the
            ' typed class lets the cast in Clone succeed.
            Return New aaDerAttributeCodeCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up columns by name, so each name here must match the one given in InitClass; a
            ' mismatch leaves that field Nothing and gives no error.
            Me.columnAttributeCode = MyBase.Columns("AttributeCode")
            Me.columnAttributeCodeType = MyBase.Columns("AttributeCodeType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added sets their ItemArray positions, which
            ' AddaaDerAttributeCodeCalsavoRow relies on.
            Me.columnAttributeCode = New DataColumn("AttributeCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributeCode)
            Me.columnAttributeCodeType = New DataColumn("AttributeCodeType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttributeCodeType)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes AttributeCode the primary key, which is what
            ' FindByAttributeCode looks up through Rows.Find.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAttributeCode}, true))
            Me.columnAttributeCode.AllowDBNull = false
            Me.columnAttributeCode.Unique = true
            ' MaxLength limits are checked on string values, for example at most 15 characters for
            ' a code and 500 for a description.
            Me.columnAttributeCode.MaxLength = 15
            Me.columnAttributeCodeType.AllowDBNull = false
            Me.columnAttributeCodeType.MaxLength = 10
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            ' All five columns reject DBNull, so a new row must have every value set before it is
            ' added.
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDerAttributeCodeCalsavoRow() As aaDerAttributeCodeCalsavoRow
            ' The returned row is detached and has no values yet; it is in Rows only after it is
            ' passed to AddaaDerAttributeCodeCalsavoRow.
            Return CType(Me.NewRow,aaDerAttributeCodeCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow build typed rows, which the CType casts in NewaaDerAttributeCodeCalsavoRow
            ' and AddaaDerAttributeCodeCalsavoRow depend on.
            Return New aaDerAttributeCodeCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaDerAttributeCodeCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped DataTable events fire before the typed
            ' one.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate skips building the typed event arguments when
            ' no handler is attached.
            If (Not (Me.aaDerAttributeCodeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCodeCalsavoRowChanged(Me, New aaDerAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDerAttributeCodeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCodeCalsavoRowChanging(Me, New aaDerAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDerAttributeCodeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCodeCalsavoRowDeleted(Me, New aaDerAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDerAttributeCodeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDerAttributeCodeCalsavoRowDeleting(Me, New aaDerAttributeCodeCalsavoRowChangeEvent(CType(e.Row,aaDerAttributeCodeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of only marking it Deleted, so
        ''' no pending delete is left in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDerAttributeCodeCalsavoRow(ByVal row As aaDerAttributeCodeCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Builds an open content model: any number of XSD elements followed by at least one
            ' diffgram element, both processed laxly.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This dataset instance is used only for its Namespace and serializable schema.
            Dim ds As dsCALSAVODer = New dsCALSAVODer()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes tell a schema reader which dataset
            ' namespace and typed table this type maps to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDerAttributeCodeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this namespace, each one is compared byte by
            ' byte with this dataset's schema so that an identical copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is truncated to zero before each candidate so that bytes from the
                        ' previous schema do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot be
                        ' equal, for example 1200 bytes against 1199.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read forward in step; the loop stops at the first
                            ' pair of bytes that differ or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the schemas are treated as equal
                            ' and the type is returned without changing the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not in the set or when no registered schema was judged
            ' equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDerAttributeCalsavoDataTable
        Inherits TypedTableBase(Of aaDerAttributeCalsavoRow)
        
        ''' <summary>
        ''' The column fields are set by InitClass when a table is built and by InitVars after it is
        ''' cloned or deserialized; the column properties below return them.
        ''' </summary>
        Private columnAttributeCode As DataColumn
        
        Private columnAttribute As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built, then InitClass runs between
            ' BeginInit and EndInit.
            Me.TableName = "aaDerAttributeCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies naming and settings from an untyped table; the table must belong to a
            ' DataSet, because table.DataSet is read in each of the checks below.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values, so a table whose values match keeps taking them from the dataset;
            ' for example an en-US table in an en-US dataset leaves Locale unset.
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
            ' Only settings are copied here: no columns or rows are taken from the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then points the column fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttributeCodeColumn() As DataColumn
            Get
                Return Me.columnAttributeCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AttributeColumn() As DataColumn
            Get
                Return Me.columnAttribute
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Gives the same result as Rows.Count; Browsable(False) hides the property from
                ' designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDerAttributeCalsavoRow
            Get
                ' The index is zero-based, and an index outside the range of rows throws from
                ' Rows(index); the cast holds because every row in this table is of the typed row
                ' class.
                Return CType(Me.Rows(index),aaDerAttributeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed row events give handlers aaDerAttributeCalsavoRow values instead of plain
        ''' DataRow values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerAttributeCalsavoRowChanging As aaDerAttributeCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerAttributeCalsavoRowChanged As aaDerAttributeCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDerAttributeCalsavoRowDeleting As aaDerAttributeCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
