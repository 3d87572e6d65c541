' Holds typed ADO.NET tables nested in the dsCALSAVOCompliance DataSet.
' AML_ProductGroupCalsavoDataTable stores rows keyed by qProductGroup with description, SQL text,
' key-in date and key-in user, and AML_RuleDataTable exposes rule columns. Each table caches its
' DataColumn objects in fields. InitClass fills those fields when it builds the schema, and
' InitVars re-reads them by name after deserialization or Clone, so the column accessors only work
' after one of the two has run. Base DataTable row events are passed on as typed events after the
' base handling. GetTypedTableSchema gives XML serialization a schema type and adds the dataset
' schema to the caller's set unless a byte-identical copy is already there.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class AML_ProductGroupCalsavoDataTable
            Inherits TypedTableBase(Of AML_ProductGroupCalsavoRow)
            
            ''' <summary>
            ''' Builds a table that takes its settings from an existing table. CaseSensitive, Locale
            ''' and Namespace are copied only when they differ from the owning DataSet's values, so
            ''' in the usual case the new table keeps inheriting them from whatever DataSet it
            ''' joins. table.DataSet is read without a check, so the source table must belong to a
            ''' DataSet. No columns are created and InitVars is not called here, so the column
            ''' fields stay unset until that happens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, for example "en-US" against
                ' "en-US", so two separate CultureInfo objects for the same culture count as equal
                ' and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores columns, constraints and rows from
            ''' info, and then InitVars binds the column fields by name. Without that call every
            ''' column accessor below would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the cached fields directly with no lookup, so they give
            ''' Nothing if neither InitClass nor InitVars has set the field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductGroupColumn() As DataColumn
                Get
                    Return Me.columnqProductGroup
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
            Public ReadOnly Property SqlQueryColumn() As DataColumn
                Get
                    Return Me.columnSqlQuery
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
                    ' Browsable(false) keeps this property out of designer property grids. The
                    ' value is the same as Rows.Count and includes rows in the Deleted state.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_ProductGroupCalsavoRow
                Get
                    ' The index is zero-based and goes straight to Rows, so an index outside 0 to
                    ' Count-1 throws there. The cast always succeeds because NewRowFromBuilder
                    ' makes every row of this table an AML_ProductGroupCalsavoRow.
                    Return CType(Me.Rows(index),AML_ProductGroupCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events match the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events and are raised only by the On... overrides further down.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_ProductGroupCalsavoRowChanging As AML_ProductGroupCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_ProductGroupCalsavoRowChanged As AML_ProductGroupCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_ProductGroupCalsavoRowDeleting As AML_ProductGroupCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_ProductGroupCalsavoRowDeleted As AML_ProductGroupCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAML_ProductGroupCalsavoRow(ByVal row As AML_ProductGroupCalsavoRow)
                ' The row must come from this table's NewRow. Constraints are checked when it is
                ' added, so a qProductGroup that is already taken or null makes the add fail and
                ' leaves the row detached.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills a new row through ItemArray, so the arguments must follow the column order set
            ''' in InitClass. For example, ("G1", "Group one", "SELECT 1", today, "ops") puts "G1"
            ''' in column 0 (qProductGroup) and "ops" in column 4 (KeyInBy). A qProductGroup that is
            ''' already in the table makes Rows.Add throw a ConstraintException, and the new row is
            ''' not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAML_ProductGroupCalsavoRow(ByVal qProductGroup As String, ByVal Description As String, ByVal SqlQuery As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As AML_ProductGroupCalsavoRow
                Dim rowAML_ProductGroupCalsavoRow As AML_ProductGroupCalsavoRow = CType(Me.NewRow,AML_ProductGroupCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qProductGroup, Description, SqlQuery, KeyInDate, KeyInBy}
                rowAML_ProductGroupCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAML_ProductGroupCalsavoRow)
                Return rowAML_ProductGroupCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqProductGroup(ByVal qProductGroup As String) As AML_ProductGroupCalsavoRow
                ' Looks up the primary key that InitClass creates on qProductGroup and returns
                ' Nothing when no row has that value. The single-element array matches the
                ' one-column key.
                Return CType(Me.Rows.Find(New Object() {qProductGroup}),AML_ProductGroupCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies only the schema, using CreateInstance to get an object of
                ' this class. InitVars then binds the fields to the copy's own columns, so the
                ' copy's accessors do not point at this table's columns.
                Dim cln As AML_ProductGroupCalsavoDataTable = CType(MyBase.Clone,AML_ProductGroupCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations that need a new table, such as Clone and Copy, produce this
                ' typed class. The CType in Clone depends on this.
                Return New AML_ProductGroupCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name, and a name that is not in Columns leaves its field
            ''' Nothing without raising an error. A column renamed in InitClass must be renamed here
            ''' as well. InitVars has to run after the columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqProductGroup = MyBase.Columns("qProductGroup")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnSqlQuery = MyBase.Columns("SqlQuery")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Defines the schema. Column order here fixes the order of ItemArray values in
            ''' AddAML_ProductGroupCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets each column's ordinal: qProductGroup 0,
                ' Description 1, SqlQuery 2, KeyInDate 3, KeyInBy 4.
                Me.columnqProductGroup = New DataColumn("qProductGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductGroup)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSqlQuery = New DataColumn("SqlQuery", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSqlQuery)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument, True, makes this constraint the table's primary key, and
                ' FindByqProductGroup depends on that key. The key is created before the
                ' per-column settings below.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqProductGroup}, true))
                ' Every column of this table rejects DBNull, so a row must have all five values
                ' set before it can be added.
                Me.columnqProductGroup.AllowDBNull = false
                Me.columnqProductGroup.Unique = true
                Me.columnqProductGroup.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 150
                Me.columnSqlQuery.AllowDBNull = false
                ' SqlQuery's length limit is Integer.MaxValue, which means no real cap.
                ' qProductGroup and KeyInBy allow at most 50 characters and Description 150. A
                ' longer string throws when it is assigned to the column.
                Me.columnSqlQuery.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewAML_ProductGroupCalsavoRow() As AML_ProductGroupCalsavoRow
                ' Returns a detached row that has this table's schema. It is not in Rows, and no
                ' constraints are checked, until it is passed to AddAML_ProductGroupCalsavoRow.
                Return CType(Me.NewRow,AML_ProductGroupCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Overriding these two members makes NewRow produce AML_ProductGroupCalsavoRow instances;
            ''' every CType to the typed row in this class relies on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New AML_ProductGroupCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(AML_ProductGroupCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the plain RowChanged event run before
                ' the typed event. The event is raised only when a handler is attached, because
                ' its backing field is Nothing otherwise. e.Action tells subscribers whether the
                ' row was added, changed, committed or rolled back.
                MyBase.OnRowChanged(e)
                If (Not (Me.AML_ProductGroupCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent AML_ProductGroupCalsavoRowChanged(Me, New AML_ProductGroupCalsavoRowChangeEvent(CType(e.Row,AML_ProductGroupCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order as OnRowChanged: base handlers first, then the typed event if anyone
                ' has subscribed. It fires before the change to the row takes effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.AML_ProductGroupCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent AML_ProductGroupCalsavoRowChanging(Me, New AML_ProductGroupCalsavoRowChangeEvent(CType(e.Row,AML_ProductGroupCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' When this fires the row is already marked deleted, so handlers that read its
                ' current column values get a DeletedRowInaccessibleException. A row that was
                ' added and then deleted before AcceptChanges is detached instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.AML_ProductGroupCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AML_ProductGroupCalsavoRowDeleted(Me, New AML_ProductGroupCalsavoRowChangeEvent(CType(e.Row,AML_ProductGroupCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete is applied, so handlers can still read the row's current
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.AML_ProductGroupCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AML_ProductGroupCalsavoRowDeleting(Me, New AML_ProductGroupCalsavoRowChangeEvent(CType(e.Row,AML_ProductGroupCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_ProductGroupCalsavoRow(ByVal row As AML_ProductGroupCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change at once. No Deleted-state row
                ' is left behind for a later update to send, which is the difference from calling
                ' Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Serves as the XmlSchemaProvider method. It builds a complex type made of a
                ' sequence with any number of elements from the XML Schema namespace, then one
                ' DiffGram element. Two fixed attributes name the dataset namespace and this table
                ' type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This new dataset is used only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AML_ProductGroupCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding the dataset schema, each schema already in the set under the same
                ' target namespace is serialized and compared with it byte by byte. The method
                ' returns without adding anything if one of them is identical.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so a longer earlier
                            ' schema does not leave bytes behind in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only streams of equal length go on to the byte loop. For example,
                            ' 1200 against 1200 bytes is compared, while 1200 against 1199 is
                            ' skipped straight away.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first byte that differs or at the end of
                                ' s1. Because both streams have the same length, ReadByte on s2
                                ' never reaches the end first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position only reaches Length if every byte matched, which means
                                ' an identical schema is already in the set.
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
                ' Reached when the set has no schema for that namespace or none of them is
                ' identical. The dataset schema is then added so the returned type's references
                ' can resolve.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AML_RuleDataTable
            Inherits TypedTableBase(Of AML_RuleRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Builds the table from scratch with the name "AML_Rule". BeginInit and EndInit
                ' wrap InitClass so the columns and constraints are set up as one initialization.
                MyBase.New
                Me.TableName = "AML_Rule"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies settings under the same rules as the product-group table's constructor
                ' that takes a DataTable. The source must belong to a DataSet, and column fields
                ' are left unset here.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base restores the serialized schema and rows, and InitVars then binds the
                ' column fields by name so the accessors below do not return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductGroupColumn() As DataColumn
                Get
                    ' Like the product-group table, these accessors return cached column fields.
                    ' Their values come from InitClass or InitVars, not from a lookup on each
                    ' call.
                    Return Me.columnqProductGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachCodeColumn() As DataColumn
                Get
                    Return Me.columnqBreachCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RuleNameColumn() As DataColumn
                Get
                    Return Me.columnRuleName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RuleConditionColumn() As DataColumn
                Get
                    Return Me.columnRuleCondition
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
            Public ReadOnly Property IsActiveColumn() As DataColumn
                Get
                    Return Me.columnIsActive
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
                    ' Counts every row in Rows, including rows in the Deleted state, and is hidden
                    ' from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_RuleRow
                Get
                    ' The index is zero-based and an index out of range throws in Rows. The cast
                    ' assumes every row of this table is an AML_RuleRow.
                    Return CType(Me.Rows(index),AML_RuleRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
