' Defines the strongly typed in-memory table FoCTMMapFundPdfDataTable inside the DsProGenFo
' DataSet, plus the start of a second typed table named sp_MIDENOCustodianUploadProcess. The
' public constructor builds the columns and constraints through InitClass, and the fields caching
' each DataColumn are filled there. The cloning and deserializing paths instead rebind those
' fields by column name through InitVars. Rows are created, added, found by their two-part key
' (qExtCode, SourceType) and removed through typed wrappers over the base Rows collection. Each
' base row event is re-raised as a typed event. A shared schema-provider function supplies the XML
' schema used when the table is serialized through XmlSerializer.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        ''' <summary>
        ''' Typed table whose rows are FoCTMMapFundPdfRow; XmlSchemaProvider points XML
        ''' serialization at GetTypedTableSchema below instead of reflecting over the class.
        ''' </summary>
        <System.Serializable()>  _
        <System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FoCTMMapFundPdfDataTable
            Inherits TypedTableBase(Of FoCTMMapFundPdfRow)
            
            ''' <summary>
            ''' Cached column references; the typed properties and row accessors read these, so they
            ''' must always point at columns in this table's own Columns collection (set by
            ''' InitClass or InitVars).
            ''' </summary>
            Private columnqExtCode As DataColumn
            
            Private columnSourceType As DataColumn
            
            Private columnqLocalCode As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit/EndInit bracket InitClass so the columns and the unique constraint are
                ' added as one initialization batch before the table is used.
                MyBase.New
                Me.TableName = "FoCTMMapFundPdf"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Table settings are copied only where they differ from the owning DataSet, so
                ' values inherited from the DataSet stay inherited; table must already belong to a
                ' DataSet because its DataSet's settings are read.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two distinct CultureInfo
                ' objects for the same culture count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base deserializing constructor restores the columns from the stream, so
                ' InitVars only has to look them up by name rather than create them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qExtCodeColumn As DataColumn
                Get
                    Return Me.columnqExtCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceTypeColumn As DataColumn
                Get
                    Return Me.columnSourceType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLocalCodeColumn As DataColumn
                Get
                    Return Me.columnqLocalCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    ' Counts every row in the Rows collection, including rows marked Deleted that
                    ' have not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCTMMapFundPdfRow
                Get
                    ' The index goes straight to the Rows collection, so an index outside 0 to
                    ' Count - 1 throws there.
                    Return CType(Me.Rows(index),FoCTMMapFundPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow* overrides further
            ''' down after the base handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowChanging As FoCTMMapFundPdfRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowChanged As FoCTMMapFundPdfRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowDeleting As FoCTMMapFundPdfRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMMapFundPdfRowDeleted As FoCTMMapFundPdfRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoCTMMapFundPdfRow(ByVal row As FoCTMMapFundPdfRow)
                ' The row should come from NewFoCTMMapFundPdfRow on this table; Rows.Add rejects a
                ' row that belongs to another table, and it enforces the key and non-null rules
                ' set in InitClass.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoCTMMapFundPdfRow(ByVal qExtCode As String, ByVal SourceType As String, ByVal qLocalCode As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoCTMMapFundPdfRow
                Dim rowFoCTMMapFundPdfRow As FoCTMMapFundPdfRow = CType(Me.NewRow,FoCTMMapFundPdfRow)
                ' Value order must match the column order created in InitClass: qExtCode,
                ' SourceType, qLocalCode, KeyInDate, KeyInBy.
                Dim columnValuesArray() As Object = New Object() {qExtCode, SourceType, qLocalCode, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks types and MaxLength per column, so a 16-character
                ' qLocalCode fails here, before the row is added.
                rowFoCTMMapFundPdfRow.ItemArray = columnValuesArray
                ' Adding enforces Constraint1: a second row with the same qExtCode and SourceType
                ' pair raises a ConstraintException, and a Nothing value in any column raises a
                ' NoNullAllowedException.
                Me.Rows.Add(rowFoCTMMapFundPdfRow)
                Return rowFoCTMMapFundPdfRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqExtCodeSourceType(ByVal qExtCode As String, ByVal SourceType As String) As FoCTMMapFundPdfRow
                ' Rows.Find searches the primary key set by Constraint1, so the values must come
                ' in key order (qExtCode, then SourceType); when no row matches, Nothing is
                ' returned.
                Return CType(Me.Rows.Find(New Object() {qExtCode, SourceType}),FoCTMMapFundPdfRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' After the base clone copies the schema, InitVars points the cached column fields
                ' at the clone's own columns so its typed accessors read the clone and not this
                ' table.
                Dim cln As FoCTMMapFundPdfDataTable = CType(MyBase.Clone,FoCTMMapFundPdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a fresh table of the same type, for
                ' example while cloning, so copies stay FoCTMMapFundPdfDataTable.
                Return New FoCTMMapFundPdfDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are located by name; if a column of that name is absent the lookup
                ' returns Nothing and later typed access through that field fails.
                Me.columnqExtCode = MyBase.Columns("qExtCode")
                Me.columnSourceType = MyBase.Columns("SourceType")
                Me.columnqLocalCode = MyBase.Columns("qLocalCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column creation order fixes the column positions that AddFoCTMMapFundPdfRow
                ' relies on for its ItemArray.
                Me.columnqExtCode = New DataColumn("qExtCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqExtCode)
                Me.columnSourceType = New DataColumn("SourceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceType)
                Me.columnqLocalCode = New DataColumn("qLocalCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLocalCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, which is
                ' what FindByqExtCodeSourceType and Rows.Find search.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqExtCode, Me.columnSourceType}, true))
                ' Every column rejects DBNull; the string columns are capped at 50 characters
                ' except qLocalCode at 15, and KeyInDate has no length cap because it is a Date.
                Me.columnqExtCode.AllowDBNull = false
                Me.columnqExtCode.MaxLength = 50
                Me.columnSourceType.AllowDBNull = false
                Me.columnSourceType.MaxLength = 50
                Me.columnqLocalCode.AllowDBNull = false
                Me.columnqLocalCode.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoCTMMapFundPdfRow() As FoCTMMapFundPdfRow
                ' Returns a detached row with this table's schema; it joins the table only when
                ' passed to AddFoCTMMapFundPdfRow or Rows.Add.
                Return CType(Me.NewRow,FoCTMMapFundPdfRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Overriding the row factory makes NewRow and every row-creating path produce
                ' FoCTMMapFundPdfRow, so the casts elsewhere in this class succeed.
                Return New FoCTMMapFundPdfRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so rows it builds internally use
                ' the same type.
                Return GetType(FoCTMMapFundPdfRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so the untyped RowChanged subscribers are notified
                ' before the typed event; the cast holds because every row of this table is
                ' created through NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent FoCTMMapFundPdfRowChanged(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws from the typed Changing event aborts the pending change,
                ' as it would from the base event.
                MyBase.OnRowChanging(e)
                RaiseEvent FoCTMMapFundPdfRowChanging(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after deletion, when the row is already in the Deleted state, so handlers
                ' reading its current column values will fail.
                MyBase.OnRowDeleted(e)
                RaiseEvent FoCTMMapFundPdfRowDeleted(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read its values.
                MyBase.OnRowDeleting(e)
                RaiseEvent FoCTMMapFundPdfRowDeleting(Me, New FoCTMMapFundPdfRowChangeEvent(CType(e.Row,FoCTMMapFundPdfRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMMapFundPdfRow(ByVal row As FoCTMMapFundPdfRow)
                ' Rows.Remove deletes the row and accepts that change at once, so it leaves no
                ' Deleted row behind for an update to send to a database, unlike calling Delete on
                ' the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type returned to the XML serializer: a sequence allowing any
                ' XML Schema content, followed by required diffgram content, with fixed namespace
                ' and tableTypeName attributes describing this table.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenFo instance is created only to read the DataSet namespace and
                ' its serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema element optional
                ' and unbounded, while the diffgram element below must occur at least once.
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
                attribute2.FixedValue = "FoCTMMapFundPdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The DataSet schema is added to the shared schema set unless a byte-identical
                ' schema with the same target namespace is already there, so repeated calls do not
                ' add it again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1; each existing schema is
                        ' written into s2, and s2 is truncated to zero before each write so old
                        ' bytes do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal serialized length are compared byte by byte;
                            ' differing lengths skip straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition does the work: each
                                ' test reads one byte from each stream and stops at the end of s1
                                ' or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end the existing schema is taken as
                                ' a match, and the type is returned without adding the DataSet
                                ' schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed in Finally, so they are released even
                        ' when a matching schema causes the early return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent or no existing schema matched, so
                ' the DataSet schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <System.Serializable()>  _
        <System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_MIDENOCustodianUploadProcessDataTable
            Inherits TypedTableBase(Of sp_MIDENOCustodianUploadProcessRow)
            
            ''' <summary>
            ''' Builds an empty table named sp_MIDENOCustodianUploadProcess, with InitClass inside
            ''' the same BeginInit/EndInit bracket as the other table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_MIDENOCustodianUploadProcess"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Same settings copy as the other table: only case sensitivity, locale and
                ' namespace that differ from the owning DataSet are taken, while Prefix and
                ' MinimumCapacity are always copied.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The deserialized columns already exist, so InitVars just rebinds the cached
                ' field to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sErrMsgColumn As DataColumn
                Get
                    ' Exposes the cached sErrMsg column so callers can reach it without a lookup
                    ' by name.
                    Return Me.columnsErrMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count As Integer
                Get
                    ' Includes rows in every row state, Deleted ones too, exactly as Rows.Count
                    ' does.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_MIDENOCustodianUploadProcessRow
                Get
                    ' An index outside 0 to Count - 1 throws from the underlying Rows collection,
                    ' and the cast assumes every row is sp_MIDENOCustodianUploadProcessRow.
                    Return CType(Me.Rows(index),sp_MIDENOCustodianUploadProcessRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed form of the base RowChanging event for this table's rows.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_MIDENOCustodianUploadProcessRowChanging As sp_MIDENOCustodianUploadProcessRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
