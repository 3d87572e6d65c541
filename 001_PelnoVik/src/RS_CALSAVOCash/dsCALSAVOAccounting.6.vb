' Defines strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet, each holding
' rows of a fixed shape. paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable holds two required
' string columns, qBankAccNo and BankGL, with typed add, new, remove and indexer members. Each row
' change or delete on it is passed to the base handlers first and then raised again as a typed
' event. Each table offers three constructors: the default one builds the columns, one copies
' table settings from another table, and one restores a table from serialized data and then binds
' its column fields by name. GetTypedTableSchema describes a table to XML schema export as a
' complex type and adds the DataSet's schema to the given schema set unless its byte comparison
' finds that schema already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAGLMapLibraryCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAGLMapLibraryCalsavoRow)
        
        ''' <summary>
        ''' Schema provider named by the XmlSchemaProviderAttribute on the table class. It returns a
        ''' complex type whose content is an open sequence and whose fixed attributes name the
        ''' DataSet namespace and this table type. It also makes sure that the schema set passed in
        ''' carries the DataSet's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function [GetTypedTableSchema](ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' The first wildcard admits any number of elements from the XML Schema namespace, from
            ' zero up, since Decimal.MaxValue serves as "unbounded". Lax processing validates them
            ' only where a matching declaration is found.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes elements from the diffgram namespace. MinOccurs 1 means at
            ' least one such element must appear, and it is processed laxly like the first.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace ties the exported type to the namespace of dsCALSAVOAccounting, so
            ' changing that namespace changes the schema that clients see.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' This fixed attribute carries the table class name, so the receiving side can tell
            ' which typed table the content belongs to.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAGLMapLibraryCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's full schema is what gets shared. Each table's type refers to it by
            ' namespace rather than embedding it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set has no schema for this target namespace, the comparison is skipped and
            ' the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized DataSet schema, written once. s2 is reused for each
                ' candidate schema already in the set.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 drops the bytes of the previous candidate, so the length
                        ' test compares only the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are passed over without reading any bytes.
                        ' For example, a 900-byte candidate against a 1000-byte s1 goes straight
                        ' to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads the two streams in step and stops at the first pair of unequal
                            ' bytes or when s1 is used up. The loop body is empty because all the
                            ' work is in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' On a match the type is returned at once, and dsSchema is not added
                            ' to the set a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every way out of the Try, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for the namespace or no candidate passed the
            ' comparison. The type returned is the same one either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass on normal construction and by InitVars after cloning
        ''' or deserializing. The typed column properties read these fields.
        ''' </summary>
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnBankGL As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Setting the name first and running InitClass between BeginInit and EndInit builds the
        ''' columns as one initialization step before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOBankAccountCalsavoSelectBankGL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without building columns or copying rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so otherwise they keep following the owning DataSet. Locales are compared by
        ''' their names. The source table must belong to a DataSet, because table.DataSet is read
        ''' without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then points
        ''' the column fields at those restored columns, because the fields themselves are not part
        ''' of the serialized state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing until InitClass or InitVars has run, and also when no column of this
        ''' name exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankGL
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps it out of designer property lists.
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
        ''' An index outside 0 to Count - 1 makes Rows throw before the cast is reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
            Get
                Return CType(Me.Rows(index),paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised from the OnRow overrides below, only after the base
        ''' DataTable events have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanging As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanged As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleting As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleted As paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow. Rows.Add
        ''' rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go into ItemArray by position, so the argument order must match the column order
        ''' set up in InitClass. For example, ("1234", "100200") gives qBankAccNo "1234" and BankGL
        ''' "100200". A Nothing value fails AllowDBNull, and a BankGL of seven characters exceeds
        ''' MaxLength 6. Either failure happens before Rows.Add, so the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal qBankAccNo As String, ByVal BankGL As String) As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
            Dim rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow As paaDORDAVIOBankAccountCalsavoSelectBankGLRow = CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankGL}
            rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            Return rowpaaDORDAVIOBankAccountCalsavoSelectBankGLRow
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the structure. InitVars
        ''' then points the clone's fields at the columns the clone really holds, so they do not
        ''' refer to columns from another instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable = CType(MyBase.Clone,paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed table is what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up the columns by name. If a name is missing, the field becomes Nothing rather
        ''' than raising an error, so renaming a column here or in InitClass must be done in both
        ''' places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnBankGL = MyBase.Columns("BankGL")
        End Sub
        
        ''' <summary>
        ''' Both columns are strings mapped as XML elements, and they are added in the order used by
        ''' ItemArray in the typed Add method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankGL)
            ' With nulls disallowed, a row added without both values set is rejected. MaxLength
            ' caps qBankAccNo at 20 characters and BankGL at 6.
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnBankGL.AllowDBNull = false
            Me.columnBankGL.MaxLength = 6
        End Sub
        
        ''' <summary>
        ''' The new row is detached. It takes part in the table only after it is passed to
        ''' AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow() As paaDORDAVIOBankAccountCalsavoSelectBankGLRow
            Return CType(Me.NewRow,paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return the typed row, which the casts in
            ' AddpaaDORDAVIOBankAccountCalsavoSelectBankGLRow and NewpaaDORDAVIOBankAccountCalsavoSelectBankGLRow
            ' rely on.
            Return New paaDORDAVIOBankAccountCalsavoSelectBankGLRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, matching what NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. The typed event is raised only when a handler is attached, and
        ''' the event carries the row cast to the typed row together with the original action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanged(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same order as OnRowChanged: base handlers first, then the typed Changing
        ''' event with the cast row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowChanging(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same order for deletions that have finished: base handlers first, then the
        ''' typed Deleted event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleted(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same order before a deletion: base handlers first, then the typed Deleting
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIOBankAccountCalsavoSelectBankGLRowDeleting(Me, New paaDORDAVIOBankAccountCalsavoSelectBankGLRowChangeEvent(CType(e.Row,paaDORDAVIOBankAccountCalsavoSelectBankGLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it as
        ''' deleted, so no deleted row remains in the table afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIOBankAccountCalsavoSelectBankGLRow(ByVal row As paaDORDAVIOBankAccountCalsavoSelectBankGLRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the schema provider of BoAAAGLMapLibraryCalsavoDataTable. Only the
        ''' fixed tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function [GetTypedTableSchema](ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
            ' Names this table class, so exported content is tied to
            ' paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable.
            attribute2.FixedValue = "paaDORDAVIOBankAccountCalsavoSelectBankGLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the other provider, the namespace is compared only when the set already holds
            ' schemas under it.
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
                            
                            ' Byte-by-byte comparison against the current candidate, stopping at
                            ' the first difference or at the end of s1.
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
            ' Adds the DataSet schema once no existing candidate has passed the comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRow)
        
        ''' <summary>
        ''' These four events are the typed row-change events for the lookup table. Their handler
        ''' type takes the typed lookup row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanging As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChanged As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleting As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowDeleted As paaDORDAVIOBankAccCalsavoLookupByPaymentEntityRowChangeEventHandler
        
        ''' <summary>
        ''' Follows the same construction order as the other tables: fix the table name, then run
        ''' InitClass between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paaDORDAVIOBankAccCalsavoLookupByPaymentEntity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the same table-level settings from a source table that belongs to a DataSet.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from that DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        ''' <summary>
        ''' The base constructor restores the serialized columns, and InitVars then binds this
        ''' table's column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
End Namespace
