' Defines strongly typed DataTable classes nested in the dsCALSAVOCompliance DataSet, with the
' attachment table shown in full. That table builds its five columns and composite primary key in
' InitClass and keeps them in private fields. InitVars re-binds those fields after cloning or
' deserialization, so the typed column properties return the table's live columns. Rows are
' created through the NewRowFromBuilder factory, added through typed Add methods and found by the
' (qActionId, FileName) key. Each base row-change handler is followed by a typed event. The two
' GetTypedTableSchema methods give XML serialization a complex type for their table and register
' the dataset schema in the caller's schema set unless an equal copy is already there.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class AML_BreachActionDataTable
            Inherits Global.System.Data.TypedTableBase(Of AML_BreachActionRow)
            
            ''' <summary>
            ''' Builds the schema type used when the action table is XML-serialized alone. The type
            ''' is a sequence with two wildcards and two fixed attributes naming the dataset
            ''' namespace and the table class. As a side effect, it makes sure xs holds the dataset
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance holds no data; it is created only to read its Namespace
                ' and its serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' any1 accepts zero to unbounded elements (Decimal.MaxValue stands for unbounded)
                ' from the XML Schema namespace. Lax processing validates them only where a
                ' matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' any2 requires at least one element from the DataSet diffgram namespace.
                ' MaxOccurs is left at its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes let a reader of the type see which dataset namespace and
                ' which table class it describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AML_BreachActionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full dataset schema; its TargetNamespace is the dataset namespace, which the
                ' duplicate check below keys on.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas in that namespace;
                ' otherwise execution falls through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 so that each existing
                        ' schema can be compared against the same bytes.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate, so a shorter schema cannot
                            ' keep trailing bytes from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule a candidate out cheaply; only candidates of
                            ' equal length are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has no body because each ReadByte call advances both
                                ' streams in step. For example, if the first byte differs,
                                ' s1.Position stops at 1 of its length and the candidate is not
                                ' matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as "already present".
                                If (s1.Position = s1.Length) Then
                                    ' Returning here skips the Add below, so xs does not get a
                                    ' second copy of the dataset schema.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early,
                        ' finishes, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema in the namespace or none compared equal.
                ' Afterwards xs contains the schema that the returned type's namespace attribute
                ' names.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AML_BreachAttachmentsDataTable
            Inherits Global.System.Data.TypedTableBase(Of AML_BreachAttachmentsRow)
            
            ''' <summary>
            ''' Cached column references. They are set by InitClass when the table is built and by
            ''' InitVars after Clone or deserialization; the typed column properties below return
            ''' them.
            ''' </summary>
            Private columnqActionId As Global.System.Data.DataColumn
            
            Private columnFileName As Global.System.Data.DataColumn
            
            Private columnFileData As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name, then builds the columns and key between BeginInit and EndInit,
            ''' so the schema is set up as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "AML_BreachAttachments"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and settings from an existing table but no columns or rows. The table
            ''' passed in must belong to a DataSet, since every comparison reads table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source table
                ' differs from its DataSet. Otherwise this table keeps inheriting them from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two separate CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base restores columns and data from info. InitClass does
            ''' not run here, so InitVars must bind the cached fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return the cached fields and are Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qActionIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqActionId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileDataColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFileData
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Count reads Rows.Count, which still includes rows marked Deleted until AcceptChanges
            ''' removes them.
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
            ''' The cast holds for rows this table created, because NewRowFromBuilder builds only
            ''' AML_BreachAttachmentsRow. An out-of-range index throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_BreachAttachmentsRow
                Get
                    Return CType(Me.Rows(index),AML_BreachAttachmentsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each after its base
            ''' handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachAttachmentsRowChanging As AML_BreachAttachmentsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachAttachmentsRowChanged As AML_BreachAttachmentsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachAttachmentsRowDeleting As AML_BreachAttachmentsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachAttachmentsRowDeleted As AML_BreachAttachmentsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier, normally by NewAML_BreachAttachmentsRow. Rows.Add rejects
            ''' a row that belongs to another table or that breaks the key or null rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAML_BreachAttachmentsRow(ByVal row As AML_BreachAttachmentsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call; the array order must match the column
            ''' order set in InitClass. qActionId is copied from the parent row's first column, so a
            ''' parent whose value is 42 gives a row with qActionId 42.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAML_BreachAttachmentsRow(ByVal parentAML_BreachActionRowByfk_AML_BreachAttachments_qActionId As AML_BreachActionRow, ByVal FileName As String, ByVal FileData() As Byte, ByVal KeyInBy As String, ByVal KeyInDate As Date) As AML_BreachAttachmentsRow
                Dim rowAML_BreachAttachmentsRow As AML_BreachAttachmentsRow = CType(Me.NewRow,AML_BreachAttachmentsRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, FileName, FileData, KeyInBy, KeyInDate}
                ' With no parent, slot 0 stays Nothing, which leaves qActionId unset. Because that
                ' column disallows nulls, the Rows.Add below then fails.
                If (Not (parentAML_BreachActionRowByfk_AML_BreachAttachments_qActionId) Is Nothing) Then
                    columnValuesArray(0) = parentAML_BreachActionRowByfk_AML_BreachAttachments_qActionId(0)
                End If
                ' ItemArray writes all five values at once; each is checked against its column's
                ' type and MaxLength.
                rowAML_BreachAttachmentsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAML_BreachAttachmentsRow)
                Return rowAML_BreachAttachmentsRow
            End Function
            
            ''' <summary>
            ''' Rows.Find relies on the primary key set by the UniqueConstraint in InitClass, and
            ''' the values must follow key order. It returns Nothing when no row matches. FileName
            ''' matching follows CaseSensitive, so "A.pdf" and "a.pdf" find the same row unless
            ''' CaseSensitive was set true.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqActionIdFileName(ByVal qActionId As Integer, ByVal FileName As String) As AML_BreachAttachmentsRow
                Return CType(Me.Rows.Find(New Object() {qActionId, FileName}),AML_BreachAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' After the base copies the schema, InitVars re-reads the columns by name from the
            ''' clone, so the clone's typed properties return the clone's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As AML_BreachAttachmentsDataTable = CType(MyBase.Clone,AML_BreachAttachmentsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call CreateInstance, which makes them produce this typed
            ''' class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New AML_BreachAttachmentsDataTable()
            End Function
            
            ''' <summary>
            ''' Columns are looked up by name, so the cached fields only bind if the table has
            ''' columns with these exact names; a missing name leaves its field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqActionId = MyBase.Columns("qActionId")
                Me.columnFileName = MyBase.Columns("FileName")
                Me.columnFileData = MyBase.Columns("FileData")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Defines the schema: the columns are added first because the key constraint below
            ''' refers to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqActionId = New Global.System.Data.DataColumn("qActionId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqActionId)
                Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileName)
                ' FileData holds raw bytes and has no length cap or null rule, so an attachment
                ' row may carry no data.
                Me.columnFileData = New Global.System.Data.DataColumn("FileData", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileData)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing true makes (qActionId, FileName) the primary key. A second row with the
                ' same action id and file name, such as (7, "a.pdf") twice, is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqActionId, Me.columnFileName}, true))
                Me.columnqActionId.AllowDBNull = false
                Me.columnFileName.AllowDBNull = false
                ' Longer values throw when assigned: more than 260 characters for FileName, or
                ' more than 50 for KeyInBy below.
                Me.columnFileName.MaxLength = 260
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns; it is not in Rows and raises no
            ''' events until it is passed to AddAML_BreachAttachmentsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewAML_BreachAttachmentsRow() As AML_BreachAttachmentsRow
                Return CType(Me.NewRow,AML_BreachAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, which is why every row of this table is an
            ''' AML_BreachAttachmentsRow and the casts elsewhere in the class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New AML_BreachAttachmentsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(AML_BreachAttachmentsRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row has been added or changed. The base handler fires first, and the
            ''' typed event is raised only when its backing field shows a subscriber.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.AML_BreachAttachmentsRowChangedEvent) Is Nothing) Then
                    RaiseEvent AML_BreachAttachmentsRowChanged(Me, New AML_BreachAttachmentsRowChangeEvent(CType(e.Row,AML_BreachAttachmentsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied; a handler that throws here stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.AML_BreachAttachmentsRowChangingEvent) Is Nothing) Then
                    RaiseEvent AML_BreachAttachmentsRowChanging(Me, New AML_BreachAttachmentsRowChangeEvent(CType(e.Row,AML_BreachAttachmentsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is deleted; e.Action passes through unchanged in the typed event
            ''' arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.AML_BreachAttachmentsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AML_BreachAttachmentsRowDeleted(Me, New AML_BreachAttachmentsRowChangeEvent(CType(e.Row,AML_BreachAttachmentsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, with the base handler first as in the other overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.AML_BreachAttachmentsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AML_BreachAttachmentsRowDeleting(Me, New AML_BreachAttachmentsRowChangeEvent(CType(e.Row,AML_BreachAttachmentsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' no pending delete remains for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_BreachAttachmentsRow(ByVal row As AML_BreachAttachmentsRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by the XmlSchemaProviderAttribute on this class. It builds the
            ''' same wildcard sequence and duplicate check as the action table's method; only the
            ''' tableTypeName value differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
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
                ' The table class name is the only value that differs from the action table's
                ' version of this method.
                attribute2.FixedValue = "AML_BreachAttachmentsDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The two schema methods register the same dataset schema, so whichever runs
                ' second normally finds it already in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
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
                ' Reached when no equal schema was found; the dataset schema is added to the
                ' caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_AML_RunRulesDynamicDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_AML_RunRulesDynamicRow)
            
            ''' <summary>
            ''' Sets the result table's name, then builds its schema between BeginInit and EndInit,
            ''' in the same order as the attachment table's constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_AML_RunRulesDynamic"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
