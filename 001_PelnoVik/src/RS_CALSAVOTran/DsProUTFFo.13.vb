' Typed DataTable classes nested in a DataSet, for attribute records with text columns and an
' entry date. Each table builds its columns and constraints in InitClass, wrapped in
' BeginInit/EndInit in the constructor. InitVars rebinds the cached column fields by name after
' Clone or deserialization, where the columns exist but the fields are empty. The row-event
' overrides call the base hook first and then raise a typed event, but only when it has a handler.
' GetTypedTableSchema builds the XML schema type for serialization and adds the DataSet schema to
' the shared schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class aaUTFAttributeCalsavoDataTable
            Inherits TypedTableBase(Of aaUTFAttributeCalsavoRow)
            
            ''' <summary>
            ''' Each column property returns a field that InitClass or InitVars fills. Until one of
            ''' them runs, it returns Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeCodeColumn() As DataColumn
                Get
                    Return Me.columnAttributeCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeColumn() As DataColumn
                Get
                    Return Me.columnAttribute
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still includes rows that are marked Deleted but not yet accepted, so
                    ' they are counted here too.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFAttributeCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the
                    ' DataRowCollection. The cast cannot fail, because NewRowFromBuilder makes
                    ' every row in this table an aaUTFAttributeCalsavoRow.
                    Return CType(Me.Rows(index),aaUTFAttributeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching OnRow overrides below. Each
            ''' handler gets the row already cast to the typed row class.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCalsavoRowChanging As aaUTFAttributeCalsavoRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCalsavoRowChanged As aaUTFAttributeCalsavoRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCalsavoRowDeleting As aaUTFAttributeCalsavoRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCalsavoRowDeleted As aaUTFAttributeCalsavoRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaUTFAttributeCalsavoRow(ByVal row As aaUTFAttributeCalsavoRow)
                ' The row must come from NewaaUTFAttributeCalsavoRow on this table. A row from another
                ' table, or one already added, throws ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaUTFAttributeCalsavoRow(ByVal AttributeCode As String, ByVal Attribute As String, ByVal Description As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaUTFAttributeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast always yields the typed row.
                ' The row stays detached until Rows.Add.
                Dim rowaaUTFAttributeCalsavoRow As aaUTFAttributeCalsavoRow = CType(Me.NewRow,aaUTFAttributeCalsavoRow)
                ' The array order must match the column order set in InitClass: AttributeCode,
                ' Attribute, Description, KeyInBy, KeyInDate. If a column is inserted or
                ' reordered, values land in the wrong columns, for example a Description ending up
                ' in Attribute.
                Dim columnValuesArray() As Object = New Object() {AttributeCode, Attribute, Description, KeyInBy, KeyInDate}
                ' Setting ItemArray checks each string against its column's MaxLength. A
                ' 16-character AttributeCode throws ArgumentException here, before the row is
                ' added.
                rowaaUTFAttributeCalsavoRow.ItemArray = columnValuesArray
                ' Add enforces AllowDBNull and the unique key. A second row with the same
                ' AttributeCode and Attribute pair throws ConstraintException, and the table is
                ' left unchanged.
                Me.Rows.Add(rowaaUTFAttributeCalsavoRow)
                Return rowaaUTFAttributeCalsavoRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAttributeCodeAttribute(ByVal AttributeCode As String, ByVal Attribute As String) As aaUTFAttributeCalsavoRow
                ' Find searches the primary key set in InitClass, with the values in key order:
                ' AttributeCode, then Attribute. For example, ("C1", "Red") matches only a row
                ' with code C1 and attribute Red, and passing the two arguments swapped finds
                ' nothing. When no row matches, the result is Nothing.
                Return CType(Me.Rows.Find(New Object() {AttributeCode, Attribute}),aaUTFAttributeCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows, and creates the object through
                ' CreateInstance, so the cast holds. The clone's column fields are empty until
                ' InitVars rebinds them. Without that step, every column property on the clone
                ' would return Nothing.
                Dim cln As aaUTFAttributeCalsavoDataTable = CType(MyBase.Clone,aaUTFAttributeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a new empty table, such as in Clone,
                ' so copies keep the typed class.
                Return New aaUTFAttributeCalsavoDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup is by column name. If a column was renamed or is absent, the field
                ' becomes Nothing and no error is raised here.
                Me.columnAttributeCode = MyBase.Columns("AttributeCode")
                Me.columnAttribute = MyBase.Columns("Attribute")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element of the row element in
                ' DataSet XML.
                Me.columnAttributeCode = New DataColumn("AttributeCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAttributeCode)
                Me.columnAttribute = New DataColumn("Attribute", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAttribute)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this constraint the table's primary key, and Rows.Find in
                ' FindByAttributeCodeAttribute depends on that. The key is the pair of columns, so
                ' the same AttributeCode may appear with different Attribute values.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAttributeCode, Me.columnAttribute}, true))
                ' Every column rejects DBNull. The string lengths are capped at 15 for
                ' AttributeCode, 50 for Attribute, 500 for Description and 50 for KeyInBy.
                ' KeyInDate has no length limit, only the non-null rule.
                Me.columnAttributeCode.AllowDBNull = false
                Me.columnAttributeCode.MaxLength = 15
                Me.columnAttribute.AllowDBNull = false
                Me.columnAttribute.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaUTFAttributeCalsavoRow() As aaUTFAttributeCalsavoRow
                ' The returned row is detached. The caller fills every non-null column and then
                ' passes it to AddaaUTFAttributeCalsavoRow; otherwise the Add fails on the first
                ' null column.
                Return CType(Me.NewRow,aaUTFAttributeCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base class calls this for every row it creates, including rows loaded by
                ' Fill or ReadXml. That is why every row in this table is the typed class.
                Return New aaUTFAttributeCalsavoRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays, so it must match
                ' the type made in NewRowFromBuilder.
                Return GetType(aaUTFAttributeCalsavoRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' typed ones. The typed event args are built only when at least one typed handler
                ' is attached.
                If (Not (Me.aaUTFAttributeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaUTFAttributeCalsavoRowChanged(Me, New aaUTFAttributeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaUTFAttributeCalsavoRowChangingEvent) Is Nothing) Then
                    ' This runs before the change is committed. If a handler throws, the exception
                    ' propagates and the add or edit does not complete.
                    RaiseEvent aaUTFAttributeCalsavoRowChanging(Me, New aaUTFAttributeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaUTFAttributeCalsavoRowDeletedEvent) Is Nothing) Then
                    ' Once Delete has run, reading the row's current column values throws
                    ' DeletedRowInaccessibleException. A handler should read them with
                    ' DataRowVersion.Original.
                    RaiseEvent aaUTFAttributeCalsavoRowDeleted(Me, New aaUTFAttributeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaUTFAttributeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaUTFAttributeCalsavoRowDeleting(Me, New aaUTFAttributeCalsavoRowChangeEvent(CType(e.Row,aaUTFAttributeCalsavoRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaUTFAttributeCalsavoRow(ByVal row As aaUTFAttributeCalsavoRow)
                ' Remove deletes the row and accepts the change at once. No Deleted-state row is
                ' left behind, so a later adapter update issues no delete for it. Passing a row
                ' that is not in this table throws.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' The returned type allows inline schema and diffgram content, and names this
                ' table class through two fixed attributes. The schema itself is merged into xs,
                ' the set shared across callers.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more XML Schema elements, which is where an
                ' inline schema can appear.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element in the diffgram namespace, the
                ' format in which DataSet data is written.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute holds the DataSet's XML namespace, read from a
                ' fresh instance, so readers can match the table to its schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaUTFAttributeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If xs already holds schemas for this target namespace, each one is serialized
                ' and compared byte for byte with this DataSet's schema. This keeps an identical
                ' schema from being added twice.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate schema, so a leftover tail from a
                            ' longer earlier schema cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte comparison runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. The loop stops at the
                                ' end of s1 or at the first differing byte, and in either case
                                ' s1.Position shows how far the bytes matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched. For example, with
                                ' lengths of 3 and no mismatch, Position equals 3, which equals
                                ' Length. The schema is already present, so the method returns
                                ' without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even on the early Return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' The schema is added when no schema for the namespace exists, or when none of
                ' them matched byte for byte. A namespace can therefore hold several differing
                ' schemas.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <System.Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFAttributeCodeCalsavoDataTable
            Inherits TypedTableBase(Of aaUTFAttributeCodeCalsavoRow)
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass, so the name is in place when the columns
                ' and constraints are built.
                Me.TableName = "aaUTFAttributeCodeCalsavo"
                ' BeginInit and EndInit bracket InitClass so that the column and constraint setup
                ' is applied as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the naming and settings of an existing table, but not its columns or rows.
            ''' table must belong to a DataSet, because its DataSet is read; a table with no DataSet
            ''' throws NullReferenceException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When they match, this table keeps inheriting the
                ' value from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by their names, so two CultureInfo objects with the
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor rebuilds the columns and rows from the serialized data.
                ' InitVars then fills the column fields, which would otherwise stay Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeCodeColumn() As DataColumn
                Get
                    ' These properties return the cached column fields. They are Nothing until the
                    ' constructor's initialization or InitVars has set them.
                    Return Me.columnAttributeCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AttributeCodeTypeColumn() As DataColumn
                Get
                    Return Me.columnAttributeCodeType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Like the other table's Count, this includes rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFAttributeCodeCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The cast
                    ' relies on this table creating only aaUTFAttributeCodeCalsavoRow rows.
                    Return CType(Me.Rows(index),aaUTFAttributeCodeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This is the typed counterpart of RowChanging, and a handler receives the row already
            ''' cast to aaUTFAttributeCodeCalsavoRow.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFAttributeCodeCalsavoRowChanging As aaUTFAttributeCodeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
