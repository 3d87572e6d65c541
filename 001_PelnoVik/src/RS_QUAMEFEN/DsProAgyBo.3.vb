' Defines part of the DsProAgyBo typed DataSet, the XML schema it hands to XML serialization, and
' two typed tables nested inside it. Nine ShouldSerialize functions stop designers and serializers
' from persisting the table properties, and SchemaChanged refreshes cached references when
' something is removed. _AgencyClosingDateHstDataTable is a one-column table keyed on ClosingDate,
' with typed add, find and remove methods and typed row events.
' _AgencyProcessSequenceCalsavoDataTable follows the same construction pattern and exposes four
' column properties. Both table classes and the dataset produce their XML schema the same way:
' they build a complex type, then add the dataset schema to the caller's XmlSchemaSet unless a
' schema with the same bytes is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_QUAMEFEN
    
Partial Public Class DsProAgyBo
    Inherits DataSet
    
    ''' <summary>
    ''' Under the component-model ShouldSerialize naming convention, returning False tells designers
    ''' and serializers to skip the matching property; the eight functions after this one follow the
    ''' same rule for their own tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_AgentAccountHstDetail() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_AgentOverrideHistory() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_AgentCalsavo() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetTotalAgentOutstandingPmtByCommClass() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLod_TranUpload() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepvGetLodTranUploadPaidStatus() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepvGetAgentPaymentTrnData() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespGetAgentOvrPaymentDetails() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializespUpdateOvrAgentPaymentIDNFlag() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles change notices from a schema collection; additions and refreshes are ignored.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' A removal can leave cached table or relation references pointing at objects that are
        ' gone, so InitVars is run again to re-read them.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named as an XmlSchemaProvider method, so it is called with the caller's XmlSchemaSet and
    ''' must return the type describing this dataset, adding the dataset schema to that set at most
    ''' once.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is created only to read its Namespace and serializable schema.
        Dim ds As DsProAgyBo = New DsProAgyBo()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        ' The returned type is just a sequence holding one xs:any in the dataset namespace; the
        ' real element definitions live in dsSchema.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Schemas already registered under the same target namespace are compared as serialized
        ' bytes so that repeated calls do not add a duplicate, which the set would reject or
        ' report as a conflict.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this dataset's schema once, and s2 is refilled for each candidate
                ' schema in the set.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) discards the previous candidate's bytes before the next one is
                    ' written into the same stream.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The lengths are checked first so the byte walk can never read past the end
                    ' of s2; for example, a 900-byte and a 901-byte schema skip the walk entirely.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test, and the loop stops at the first
                        ' unequal pair or at the end of s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken as a match, so the type is returned
                        ' without adding dsSchema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed in Finally, so they are released both on the early Return
                ' inside the loop and when an exception is thrown.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No matching schema was found, including when the namespace was absent from the set, so
        ' the dataset schema is registered before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class _AgencyClosingDateHstDataTable
        Inherits TypedTableBase(Of _AgencyClosingDateHstRow)
        
        ''' <summary>
        ''' Cached reference to the ClosingDate column, set by InitClass on normal construction and
        ''' by InitVars after cloning or deserialization.
        ''' </summary>
        Private columnClosingDate As DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its own schema, and is also the constructor that
        ''' CreateInstance uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgencyClosingDateHst"
            ' InitClass runs between BeginInit and EndInit so the column and constraint
            ' definitions are applied as one initialization block.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table without copying its columns or rows;
        ''' table.DataSet is dereferenced, so the source table must belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values, so a table that inherits them from its dataset keeps inheriting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no such inheritance check and are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor; the base restores the columns from the stream, but
        ''' InitClass does not run, so InitVars must bind columnClosingDate to the restored column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClosingDateColumn() As DataColumn
            Get
                Return Me.columnClosingDate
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
        
        ''' <summary>
        ''' Typed indexer over Rows; an out-of-range index fails inside Rows, and the cast relies on
        ''' NewRowFromBuilder creating every row as _AgencyClosingDateHstRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _AgencyClosingDateHstRow
            Get
                Return CType(Me.Rows(index),_AgencyClosingDateHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base DataTable row events and are raised from the
        ''' OnRow overrides below.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgencyClosingDateHstRowChanging As _AgencyClosingDateHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgencyClosingDateHstRowChanged As _AgencyClosingDateHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgencyClosingDateHstRowDeleting As _AgencyClosingDateHstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _AgencyClosingDateHstRowDeleted As _AgencyClosingDateHstRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already built, normally from New_AgencyClosingDateHstRow; a
        ''' row that belongs to another table is rejected by Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_AgencyClosingDateHstRow(ByVal row As _AgencyClosingDateHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills its single column and adds it in one step; a ClosingDate already in
        ''' the table breaks Constraint1 and throws ConstraintException when constraints are
        ''' enforced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_AgencyClosingDateHstRow(ByVal ClosingDate As Date) As _AgencyClosingDateHstRow
            Dim row_AgencyClosingDateHstRow As _AgencyClosingDateHstRow = CType(Me.NewRow,_AgencyClosingDateHstRow)
            ' The array order must match the column order, and ClosingDate is the only column.
            Dim columnValuesArray() As Object = New Object() {ClosingDate}
            row_AgencyClosingDateHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_AgencyClosingDateHstRow)
            Return row_AgencyClosingDateHstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because Constraint1 makes ClosingDate the primary key; it returns
        ''' Nothing when no row has that date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByClosingDate(ByVal ClosingDate As Date) As _AgencyClosingDateHstRow
            Return CType(Me.Rows.Find(New Object() {ClosingDate}),_AgencyClosingDateHstRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance, and InitVars
        ''' then re-reads the column by name so the cached field refers to the clone's own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As _AgencyClosingDateHstDataTable = CType(MyBase.Clone,_AgencyClosingDateHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a fresh table of this type, so clones and
        ''' copies stay typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New _AgencyClosingDateHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the column up by name; if the table has no ClosingDate column, the field becomes
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClosingDate = MyBase.Columns("ClosingDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' ClosingDate is a Date column written as an XML element.
            Me.columnClosingDate = New DataColumn("ClosingDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingDate)
            ' The True argument makes Constraint1 the primary key, which is what FindByClosingDate
            ' depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnClosingDate}, true))
            ' Nulls are rejected, so every row must carry a date before it is added.
            Me.columnClosingDate.AllowDBNull = false
            Me.columnClosingDate.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; it joins the table only when passed to
        ''' Add_AgencyClosingDateHstRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_AgencyClosingDateHstRow() As _AgencyClosingDateHstRow
            Return CType(Me.NewRow,_AgencyClosingDateHstRow)
        End Function
        
        ''' <summary>
        ''' Overriding this makes NewRow create _AgencyClosingDateHstRow objects, which every typed
        ''' cast in this class relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _AgencyClosingDateHstRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_AgencyClosingDateHstRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so untyped RowChanged subscribers are notified before the
        ''' typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when it has subscribers, so no event-args object is
            ' created otherwise; the same pattern repeats in the three overrides below.
            If (Not (Me._AgencyClosingDateHstRowChangedEvent) Is Nothing) Then
                RaiseEvent _AgencyClosingDateHstRowChanged(Me, New _AgencyClosingDateHstRowChangeEvent(CType(e.Row,_AgencyClosingDateHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._AgencyClosingDateHstRowChangingEvent) Is Nothing) Then
                RaiseEvent _AgencyClosingDateHstRowChanging(Me, New _AgencyClosingDateHstRowChangeEvent(CType(e.Row,_AgencyClosingDateHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._AgencyClosingDateHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent _AgencyClosingDateHstRowDeleted(Me, New _AgencyClosingDateHstRowChangeEvent(CType(e.Row,_AgencyClosingDateHstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._AgencyClosingDateHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent _AgencyClosingDateHstRowDeleting(Me, New _AgencyClosingDateHstRowChangeEvent(CType(e.Row,_AgencyClosingDateHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove removes the row from the collection at once, unlike DataRow.Delete, which
        ''' only marks it for deletion until changes are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_AgencyClosingDateHstRow(ByVal row As _AgencyClosingDateHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProvider method for the table on its own: it describes a table serialized with
        ''' an inline schema followed by diffgram data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProAgyBo = New DsProAgyBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' The first wildcard accepts elements from the XML Schema namespace, meaning the
            ' inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the inline schema optional and
            ' unbounded in count.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes name the dataset namespace and this
            ' table class, so a reader of the schema can tell which typed table the XML belongs
            ' to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_AgencyClosingDateHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is deduplicated against the set with the same byte comparison
            ' used in GetTypedDataSetSchema.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
            ' The dataset schema is added when no registered schema matched, then the table type
            ' is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _AgencyProcessSequenceCalsavoDataTable
        Inherits TypedTableBase(Of _AgencyProcessSequenceCalsavoRow)
        
        ''' <summary>
        ''' Same construction sequence as the closing-date table: set the name, then build the
        ''' columns inside BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_AgencyProcessSequenceCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table on the same terms as the closing-date table's
        ''' constructor: CaseSensitive, Locale and Namespace only when they differ from the dataset,
        ''' and table.DataSet must not be Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        ''' After deserialization the column fields are empty until InitVars re-binds them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached DataColumn objects, so they reflect whatever
        ''' InitClass or InitVars last assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qScriptIDColumn() As DataColumn
            Get
                Return Me.columnqScriptID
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
        Public ReadOnly Property RootScriptColumn() As DataColumn
            Get
                Return Me.columnRootScript
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
