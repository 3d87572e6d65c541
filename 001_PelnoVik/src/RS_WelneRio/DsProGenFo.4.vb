' Defines two strongly typed tables nested in a DataSet. The first is keyed by a field name and
' holds a description, an entry date and the user who keyed the entry. The second exposes a source
' ID, a source name, an entry date and a keyed-by column. Each table keeps its DataColumn objects
' in fields, and the typed accessors, Add and Find methods read through those fields. InitClass
' creates and binds those fields for a new schema, and InitVars rebinds them after cloning or
' deserialization. Base DataTable change and delete notifications are forwarded as typed events
' carrying the cast row, and GetTypedTableSchema supplies the XML schema used when a table is
' serialized on its own.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RS_WelneRio
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOUploadFieldCalsavoDataTable
        Inherits TypedTableBase(Of FoDORDAVIOUploadFieldCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting, which runs before the row is marked deleted, so handlers can
        ''' still read the row's current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadFieldCalsavoRowDeleting As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the row has entered the Deleted state; reading its
        ''' current values there throws DeletedRowInaccessibleException.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadFieldCalsavoRowDeleted As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOUploadFieldCalsavoRow(ByVal row As FoDORDAVIOUploadFieldCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOUploadFieldCalsavoRow(ByVal qFieldName As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadFieldCalsavoRow
            Dim rowFoDORDAVIOUploadFieldCalsavoRow As FoDORDAVIOUploadFieldCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadFieldCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qFieldName, Description, KeyInDate, KeyInBy}
            rowFoDORDAVIOUploadFieldCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoDORDAVIOUploadFieldCalsavoRow)
            Return rowFoDORDAVIOUploadFieldCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFieldName(ByVal qFieldName As String) As FoDORDAVIOUploadFieldCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qFieldName}),FoDORDAVIOUploadFieldCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As FoDORDAVIOUploadFieldCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadFieldCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New FoDORDAVIOUploadFieldCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFieldName = MyBase.Columns("qFieldName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order qFieldName, Description, KeyInDate, KeyInBy.
            ' AddFoDORDAVIOUploadFieldCalsavoRow fills ItemArray by position in that same order, so
            ' reordering these lines would put values into the wrong columns.
            Me.columnqFieldName = New DataColumn("qFieldName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFieldName)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the primary key, which FindByqFieldName relies
            ' on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFieldName}, true))
            Me.columnqFieldName.AllowDBNull = false
            Me.columnqFieldName.Unique = true
            ' Text limits are enforced when a value is assigned: qFieldName and KeyInBy take at
            ' most 50 characters, and Description takes at most 500.
            Me.columnqFieldName.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOUploadFieldCalsavoRow() As FoDORDAVIOUploadFieldCalsavoRow
            ' The row returned is detached. It joins the table only when passed to
            ' AddFoDORDAVIOUploadFieldCalsavoRow.
            Return CType(Me.NewRow,FoDORDAVIOUploadFieldCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FoDORDAVIOUploadFieldCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoDORDAVIOUploadFieldCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so the DataTable-level RowChanged event fires before the
            ' typed one. The typed event argument is created only when the event's backing
            ' delegate has subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowChanged(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before a change is committed. The base handlers and then the typed handlers see
            ' the row before its new values are applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowChanging(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but for the point after a row is marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowDeleted(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but for the point just before a row is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowDeleting(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOUploadFieldCalsavoRow(ByVal row As FoDORDAVIOUploadFieldCalsavoRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so it will not
            ' appear in GetChanges and no delete reaches a data source. Call the row's Delete
            ' method when the deletion has to be tracked.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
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
            attribute2.FixedValue = "FoDORDAVIOUploadFieldCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas that share the DataSet schema's target namespace are candidates. Each
            ' candidate is serialized into s2 and compared byte by byte with the DataSet schema in
            ' s1, and the method returns early when they agree, so the schema set never receives
            ' the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each candidate is written, so bytes from a longer
                        ' earlier schema cannot remain and affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule out a match without reading any bytes. For example,
                        ' a 1200-byte candidate against a 1180-byte s1 is skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams and stops at the first
                            ' unequal pair or when s1 runs out. Landing at the end of s1 is
                            ' treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' Reached when no candidate matched or the namespace was absent, so the DataSet schema
            ' is registered exactly here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOUploadSourceIDCalsavoDataTable
        Inherits TypedTableBase(Of FoDORDAVIOUploadSourceIDCalsavoRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that the columns and constraints it adds
            ' are only validated once the whole schema is in place.
            MyBase.New
            Me.TableName = "FoDORDAVIOUploadSourceIDCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the stream, and InitVars then
            ' binds the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSourceIDColumn() As DataColumn
            Get
                ' Returns whatever InitVars or InitClass stored, so this is Nothing on a table
                ' whose fields were never bound.
                Return Me.columnqSourceID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceNameColumn() As DataColumn
            Get
                Return Me.columnSourceName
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOUploadSourceIDCalsavoRow
            Get
                ' Valid indexes run from 0 to Count minus 1; any other index makes Rows throw
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),FoDORDAVIOUploadSourceIDCalsavoRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowChanging As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowChanged As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowDeleting As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowDeleted As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOUploadSourceIDCalsavoRow(ByVal row As FoDORDAVIOUploadSourceIDCalsavoRow)
            ' Rows.Add throws if the row already belongs to a table or if its values break any of
            ' the table's constraints.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOUploadSourceIDCalsavoRow(ByVal qSourceID As String, ByVal SourceName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadSourceIDCalsavoRow
            Dim rowFoDORDAVIOUploadSourceIDCalsavoRow As FoDORDAVIOUploadSourceIDCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadSourceIDCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qSourceID, SourceName, KeyInDate, KeyInBy}
            rowFoDORDAVIOUploadSourceIDCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoDORDAVIOUploadSourceIDCalsavoRow)
            Return rowFoDORDAVIOUploadSourceIDCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqSourceID(ByVal qSourceID As String) As FoDORDAVIOUploadSourceIDCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qSourceID}),FoDORDAVIOUploadSourceIDCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Like the first table's Clone, this copies the schema without rows and needs InitVars
            ' so that the copy's column properties are not Nothing.
            Dim cln As FoDORDAVIOUploadSourceIDCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadSourceIDCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
End Namespace
