' Defines strongly typed in-memory tables for a typed DataSet: one holds message records tied to
' payment and reference numbers with created/updated audit columns, the other holds mapping rows
' that pair a source table, column and value with a destination table, column and value. Each
' table builds its columns once in InitClass, keeps them in private fields, and InitVars re-binds
' those fields by column name whenever the column set was produced another way, such as
' deserialization or Clone. The base table routes NewRow through NewRowFromBuilder, so each row it
' creates is the typed row class, and typed Add and Remove helpers wrap the Rows collection. Base
' row-change notifications are re-raised as typed events only when a handler is attached.
' GetTypedTableSchema supplies the XML schema used for serialization and adds the dataset schema
' to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TrnMessageDataTable
        Inherits Global.System.Data.TypedTableBase(Of TrnMessageRow)
        
        ''' <summary>
        ''' Points each cached column field at the column of the same name in the base collection,
        ''' so the fields match the columns actually present after the table was filled from
        ''' elsewhere; a name that is not found yields Nothing for that field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMessage_No = MyBase.Columns("Message_No")
            Me.columnMessage_Type = MyBase.Columns("Message_Type")
            Me.columnMessage_Content = MyBase.Columns("Message_Content")
            Me.columnPayment_No = MyBase.Columns("Payment_No")
            Me.columnPayment_Gateway_Code = MyBase.Columns("Payment_Gateway_Code")
            Me.columnReference_No = MyBase.Columns("Reference_No")
            Me.columnCreated_By = MyBase.Columns("Created_By")
            Me.columnCreated_At = MyBase.Columns("Created_At")
            Me.columnCreated_IP = MyBase.Columns("Created_IP")
            Me.columnUpdate_By = MyBase.Columns("Update_By")
            Me.columnUpdate_At = MyBase.Columns("Update_At")
            Me.columnUpdate_IP = MyBase.Columns("Update_IP")
        End Sub
        
        ''' <summary>
        ''' Creates the twelve message columns in a fixed order, adds each to the base collection,
        ''' and only then applies the null and length rules; that column order is also the
        ''' positional order that ItemArray values follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMessage_No = New Global.System.Data.DataColumn("Message_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage_No)
            Me.columnMessage_Type = New Global.System.Data.DataColumn("Message_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage_Type)
            Me.columnMessage_Content = New Global.System.Data.DataColumn("Message_Content", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage_Content)
            Me.columnPayment_No = New Global.System.Data.DataColumn("Payment_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_No)
            Me.columnPayment_Gateway_Code = New Global.System.Data.DataColumn("Payment_Gateway_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_Gateway_Code)
            Me.columnReference_No = New Global.System.Data.DataColumn("Reference_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_No)
            Me.columnCreated_By = New Global.System.Data.DataColumn("Created_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_By)
            ' Created_At and Update_At are the only Date columns; the rest hold strings.
            Me.columnCreated_At = New Global.System.Data.DataColumn("Created_At", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_At)
            Me.columnCreated_IP = New Global.System.Data.DataColumn("Created_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_IP)
            Me.columnUpdate_By = New Global.System.Data.DataColumn("Update_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdate_By)
            Me.columnUpdate_At = New Global.System.Data.DataColumn("Update_At", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdate_At)
            Me.columnUpdate_IP = New Global.System.Data.DataColumn("Update_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdate_IP)
            ' Every message column rejects DBNull, so a row whose column still holds DBNull cannot
            ' be added to the table or committed.
            Me.columnMessage_No.AllowDBNull = false
            Me.columnMessage_No.MaxLength = 50
            Me.columnMessage_Type.AllowDBNull = false
            Me.columnMessage_Type.MaxLength = 50
            Me.columnMessage_Content.AllowDBNull = false
            ' Message_Content is capped at Integer.MaxValue characters, which in practice leaves
            ' the content unbounded, unlike the 50-character key columns.
            Me.columnMessage_Content.MaxLength = 2147483647
            Me.columnPayment_No.AllowDBNull = false
            Me.columnPayment_No.MaxLength = 50
            Me.columnPayment_Gateway_Code.AllowDBNull = false
            Me.columnPayment_Gateway_Code.MaxLength = 50
            Me.columnReference_No.AllowDBNull = false
            ' Reference_No is the one string column limited to 20 characters; assigning a longer
            ' string raises an ArgumentException at assignment time, not at save time.
            Me.columnReference_No.MaxLength = 20
            Me.columnCreated_By.AllowDBNull = false
            Me.columnCreated_By.MaxLength = 50
            ' The Date columns take only the non-null rule, because MaxLength applies to string
            ' columns.
            Me.columnCreated_At.AllowDBNull = false
            Me.columnCreated_IP.AllowDBNull = false
            Me.columnCreated_IP.MaxLength = 50
            Me.columnUpdate_By.AllowDBNull = false
            Me.columnUpdate_By.MaxLength = 50
            Me.columnUpdate_At.AllowDBNull = false
            Me.columnUpdate_IP.AllowDBNull = false
            Me.columnUpdate_IP.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the object it returns is always a
        ''' TrnMessageRow and the cast cannot fail; the row stays detached until it is added to
        ''' Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTrnMessageRow() As TrnMessageRow
            Return CType(Me.NewRow,TrnMessageRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it needs a row object, which is what makes every row
        ''' in this table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TrnMessageRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that the row arrays it builds use that
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TrnMessageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TrnMessageRowChangedEvent) Is Nothing) Then
                RaiseEvent TrnMessageRowChanged(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, fired before the change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TrnMessageRowChangingEvent) Is Nothing) Then
                RaiseEvent TrnMessageRowChanging(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, fired after a row has been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TrnMessageRowDeletedEvent) Is Nothing) Then
                RaiseEvent TrnMessageRowDeleted(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, fired before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TrnMessageRowDeletingEvent) Is Nothing) Then
                RaiseEvent TrnMessageRowDeleting(Me, New TrnMessageRowChangeEvent(CType(e.Row,TrnMessageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted,
        ''' so a later adapter update sees no pending delete for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTrnMessageRow(ByVal row As TrnMessageRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table in XML: a sequence of two wildcards
        ''' plus two fixed attributes that name the dataset namespace and the table type. Along the
        ''' way it makes sure the full dataset schema is in the caller's schema set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum, so
            ' any number of XSD-namespace elements, including none, may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard covers the diffgram element, which must occur at least once;
            ' MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values tie the type to this dataset's namespace and to the table
            ' class name, so a reader can tell which typed table the XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TrnMessageDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas with the same target namespace, each one is
            ' compared byte for byte against this dataset's schema before deciding whether to add
            ' it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and reused for every
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated on each pass so that only the current candidate schema
                        ' is in it when the lengths are compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or two bytes
                            ' differ. For two identical 500-byte schemas, s1.Position ends at 500
                            ' and the match is returned; if byte 10 differs, ReadByte has already
                            ' advanced s1 to 11, so the position test below fails and the next
                            ' candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path: the early Return,
                    ' running past the last candidate, or an exception while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte; a
            ' differing schema with the same namespace therefore ends up alongside the existing
            ' ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TempVVMappingDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempVVMappingRow)
        
        ''' <summary>
        ''' Column fields are filled by InitClass on normal construction and by InitVars after
        ''' deserialization or cloning; the properties below return them directly, so they stay
        ''' Nothing until one of those has run.
        ''' </summary>
        Private columnMap_Code As Global.System.Data.DataColumn
        
        Private columnMap_Section As Global.System.Data.DataColumn
        
        Private columnSource_Table_Name As Global.System.Data.DataColumn
        
        Private columnSource_Column_Name As Global.System.Data.DataColumn
        
        Private columnSource_Column_Value As Global.System.Data.DataColumn
        
        Private columnDestination_Table_Name As Global.System.Data.DataColumn
        
        Private columnDestination_Column_Name As Global.System.Data.DataColumn
        
        Private columnDestination_Column_Value As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then creates the columns inside a BeginInit/EndInit bracket so the
        ''' setup runs as one initialization phase.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TempVVMapping"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies identity and settings from an existing table but creates no columns and does not
        ''' bind the column fields. The table passed in must belong to a DataSet, because its
        ''' DataSet is read to compare settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' owning dataset's, so otherwise this table keeps following the dataset's values
            ' instead of fixing its own.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than as objects.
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
        ''' The base constructor restores the serialized columns and rows; InitVars then binds the
        ''' column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the cached DataColumn, for use as a column key in typed
        ''' row access, Select expressions or data binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Map_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMap_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Map_SectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMap_Section
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Source_Table_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource_Table_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Source_Column_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource_Column_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Source_Column_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource_Column_Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Destination_Table_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination_Table_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Destination_Column_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination_Column_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Destination_Column_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination_Column_Value
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; the Browsable attribute keeps it out of designer property
        ''' lists.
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
        ''' Indexes the Rows collection by position and casts the row to the typed class; an index
        ''' outside the row count throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TempVVMappingRow
            Get
                Return CType(Me.Rows(index),TempVVMappingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row-change events but carry the typed row in their
        ''' arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TempVVMappingRowChanging As TempVVMappingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TempVVMappingRowChanged As TempVVMappingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TempVVMappingRowDeleting As TempVVMappingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TempVVMappingRowDeleted As TempVVMappingRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and created by this table, for example through
        ''' NewTempVVMappingRow; adding a row that already belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTempVVMappingRow(ByVal row As TempVVMappingRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Parameter order must match the column order set in
        ''' InitClass, since the values are assigned by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTempVVMappingRow(ByVal Map_Code As String, ByVal Map_Section As String, ByVal Source_Table_Name As String, ByVal Source_Column_Name As String, ByVal Source_Column_Value As String, ByVal Destination_Table_Name As String, ByVal Destination_Column_Name As String, ByVal Destination_Column_Value As String) As TempVVMappingRow
            ' NewRow returns a detached typed row whose columns hold their defaults until
            ' ItemArray replaces them.
            Dim rowTempVVMappingRow As TempVVMappingRow = CType(Me.NewRow,TempVVMappingRow)
            ' Array slot 0 goes to Map_Code, slot 1 to Map_Section, and so on through slot 7 for
            ' Destination_Column_Value; reordering the columns in InitClass would silently shift
            ' every value into a different column.
            Dim columnValuesArray() As Object = New Object() {Map_Code, Map_Section, Source_Table_Name, Source_Column_Name, Source_Column_Value, Destination_Table_Name, Destination_Column_Name, Destination_Column_Value}
            ' Each value is checked against its column's rules as it is assigned, so a string
            ' longer than 50 characters raises an exception here and the row is never added.
            rowTempVVMappingRow.ItemArray = columnValuesArray
            ' Adding the row is where the non-null rule is enforced and where the row-change
            ' events fire.
            Me.Rows.Add(rowTempVVMappingRow)
            Return rowTempVVMappingRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance;
        ''' InitVars then re-points the clone's fields at its own columns, so the clone does not
        ''' keep referring to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TempVVMappingDataTable = CType(MyBase.Clone,TempVVMappingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed table class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TempVVMappingDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the eight mapping column fields by name; a column missing from the collection
        ''' leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMap_Code = MyBase.Columns("Map_Code")
            Me.columnMap_Section = MyBase.Columns("Map_Section")
            Me.columnSource_Table_Name = MyBase.Columns("Source_Table_Name")
            Me.columnSource_Column_Name = MyBase.Columns("Source_Column_Name")
            Me.columnSource_Column_Value = MyBase.Columns("Source_Column_Value")
            Me.columnDestination_Table_Name = MyBase.Columns("Destination_Table_Name")
            Me.columnDestination_Column_Name = MyBase.Columns("Destination_Column_Name")
            Me.columnDestination_Column_Value = MyBase.Columns("Destination_Column_Value")
        End Sub
        
        ''' <summary>
        ''' Creates eight string columns in a fixed order that AddTempVVMappingRow relies on for
        ''' positional assignment, then applies the null and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMap_Code = New Global.System.Data.DataColumn("Map_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_Code)
            Me.columnMap_Section = New Global.System.Data.DataColumn("Map_Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_Section)
            Me.columnSource_Table_Name = New Global.System.Data.DataColumn("Source_Table_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource_Table_Name)
            Me.columnSource_Column_Name = New Global.System.Data.DataColumn("Source_Column_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource_Column_Name)
            Me.columnSource_Column_Value = New Global.System.Data.DataColumn("Source_Column_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource_Column_Value)
            Me.columnDestination_Table_Name = New Global.System.Data.DataColumn("Destination_Table_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Table_Name)
            Me.columnDestination_Column_Name = New Global.System.Data.DataColumn("Destination_Column_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Column_Name)
            Me.columnDestination_Column_Value = New Global.System.Data.DataColumn("Destination_Column_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Column_Value)
            ' All mapping columns are required and limited to 50 characters, so a mapping row
            ' cannot be added with an empty slot.
            Me.columnMap_Code.AllowDBNull = false
            Me.columnMap_Code.MaxLength = 50
            Me.columnMap_Section.AllowDBNull = false
            Me.columnMap_Section.MaxLength = 50
            Me.columnSource_Table_Name.AllowDBNull = false
            Me.columnSource_Table_Name.MaxLength = 50
            Me.columnSource_Column_Name.AllowDBNull = false
            Me.columnSource_Column_Name.MaxLength = 50
            Me.columnSource_Column_Value.AllowDBNull = false
            Me.columnSource_Column_Value.MaxLength = 50
            Me.columnDestination_Table_Name.AllowDBNull = false
            Me.columnDestination_Table_Name.MaxLength = 50
            Me.columnDestination_Column_Name.AllowDBNull = false
            Me.columnDestination_Column_Name.MaxLength = 50
            Me.columnDestination_Column_Value.AllowDBNull = false
            Me.columnDestination_Column_Value.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The returned row is a detached TempVVMappingRow; it must still be filled in and passed
        ''' to AddTempVVMappingRow before it counts in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTempVVMappingRow() As TempVVMappingRow
            Return CType(Me.NewRow,TempVVMappingRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table to create each row object, which ensures every row here is a
        ''' TempVVMappingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TempVVMappingRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which typed row class to use when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TempVVMappingRow)
        End Function
        
    End Class
    
End Class
End Namespace
