' Declares nested types of a typed DataSet: two table classes, one of them named
' "sp_LorvoVexRollPendingList", and two row classes that give typed properties over their table's
' columns. Each table class has a static schema method for XML serialization. It builds a complex
' type of lax wildcards and adds the DataSet's own schema to the caller's schema set, unless a
' schema with the same target namespace and identical written bytes is already there. The
' sp_LorvoVexRollPendingList table has no columns and passes DataTable row events on as typed
' events. Each row class caches its owning typed table in its constructor and reads and writes
' values through that table's column objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spSelectRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of spSelectRollPendingListRow)
            
            ''' <summary>
            ''' Returns the XML schema type used when this table is serialized on its own. The type
            ''' is a sequence of two wildcards plus two fixed attributes, and its real content is
            ''' the DataSet schema. This method registers that schema in xs unless an identical
            ''' written copy is already present, so a later call that finds such a copy adds
            ''' nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is needed only to read its Namespace and its serializable
                ' schema; no data is loaded into it.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of elements from the XML Schema namespace.
                ' MaxOccurs of Decimal.MaxValue is how the schema object model expresses
                ' unbounded. Lax means an element is validated only when a declaration for it can
                ' be found.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format a DataSet uses to write rows together with their change state.
                ' MaxOccurs keeps its default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the DataSet's namespace and tableTypeName to
                ' this class's name, which ties the type to this DataSet and this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spSelectRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds schemas for the same
                ' target namespace. Otherwise control falls through and the DataSet schema is
                ' added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate in xs is then
                        ' written into s2 and compared with it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write. Without this, bytes from an earlier, longer schema would
                            ' remain after the new text.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas with different written lengths cannot be identical, so the
                            ' byte loop runs only when the lengths match. Both streams are rewound
                            ' first.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The empty loop advances both streams one byte at a time and
                                ' stops at the first unequal pair or when s1 runs out. Example:
                                ' two 500-byte schemas that differ at byte 10 leave s1 at position
                                ' 11, so the test below fails and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has reached its end, the schema counts as already
                                ' registered, so the type is returned without adding a duplicate
                                ' to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every exit path, including the early
                        ' Return inside the loop and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace or when no candidate matched,
                ' so the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_LorvoVexRollPendingListDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_LorvoVexRollPendingListRow)
            
            ''' <summary>
            ''' This table is created with the name "sp_LorvoVexRollPendingList". InitClass adds no
            ''' columns, so rows of this table hold no fields. BeginInit and EndInit bracket the
            ''' setup, so initialization events fire once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_LorvoVexRollPendingList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table that copies the settings of an existing DataTable but not its
            ''' columns or rows. The table argument must belong to a DataSet, because properties of
            ''' table.DataSet are read. CaseSensitive, Locale and Namespace are copied only where
            ''' the source overrides its DataSet's value, so otherwise this table keeps inheriting
            ''' from the DataSet it joins. Prefix and MinimumCapacity are always copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' Used when the table is deserialized from a SerializationInfo. The base class
            ''' restores schema and data, then InitVars rebinds field references, of which this
            ''' table has none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are included.
            ''' Browsable(false) hides the property from designer property grids.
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
            ''' Typed indexer over Rows. An index outside 0 to Count - 1 raises the exception from
            ''' the underlying row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_LorvoVexRollPendingListRow
                Get
                    Return CType(Me.Rows(index),sp_LorvoVexRollPendingListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror DataTable's RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted, carrying the row already cast to the typed row class. They are raised
            ''' only from the On* overrides further down.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowChanging As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowChanged As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowDeleting As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_LorvoVexRollPendingListRowDeleted As sp_LorvoVexRollPendingListRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row obtained from Newsp_LorvoVexRollPendingListRow. The row collection raises
            ''' an exception if the row already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. Because the table has no columns, the
            ''' value array is empty and the row carries no data. The row-change events fire during
            ''' Rows.Add, before the row is returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
                Dim rowsp_LorvoVexRollPendingListRow As sp_LorvoVexRollPendingListRow = CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_LorvoVexRollPendingListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_LorvoVexRollPendingListRow)
                Return rowsp_LorvoVexRollPendingListRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained from CreateInstance,
            ''' so that override must return this class for the cast to succeed. InitVars then
            ''' rebinds column fields on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_LorvoVexRollPendingListDataTable = CType(MyBase.Clone,sp_LorvoVexRollPendingListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes DataTable operations that build a new table of the same kind, such as Clone,
            ''' produce this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_LorvoVexRollPendingListDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds column fields after Clone or deserialization. This table has no columns, so
            ''' there is nothing to bind.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Called by the public constructor between BeginInit and EndInit to define columns; it
            ''' defines none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. It has this table's schema but is not in Rows until it is
            ''' passed to Addsp_LorvoVexRollPendingListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
                Return CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row built by this table is a sp_LorvoVexRollPendingListRow. The casts in
                ' Item, Newsp_LorvoVexRollPendingListRow and the event handlers depend on this.
                Return New sp_LorvoVexRollPendingListRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells DataTable which row class to use when it creates typed row arrays; it matches
            ''' the type that NewRowFromBuilder builds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_LorvoVexRollPendingListRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the plain RowChanged event fires before the typed
            ''' one. The typed event args are created only when a handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowChanged(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same order for RowChanging: the base event fires first, then the typed
            ''' event with the row cast to sp_LorvoVexRollPendingListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowChanging(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the base has handled the deletion. The typed event carries the same row
            ''' and e.Action that the base event received.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowDeleted(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs for RowDeleting with the same ordering and handler check as the other three
            ''' overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_LorvoVexRollPendingListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_LorvoVexRollPendingListRowDeleting(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted. No pending deletion is left behind for later change processing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider named by the XmlSchemaProviderAttribute on this class. It builds the
            ''' same wildcard type as the schema method of spSelectRollPendingListDataTable,
            ''' differing only in the tableTypeName value, and applies the same check before
            ''' registering the DataSet schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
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
                ' This value marks the type as belonging to sp_LorvoVexRollPendingListDataTable
                ' within the DataSet's namespace.
                attribute2.FixedValue = "sp_LorvoVexRollPendingListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' As in the other table's schema method, any schema already in xs under the same
                ' target namespace is compared by its written bytes before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps the comparison from seeing
                            ' leftover bytes of the previous candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A full pass over s1 means an identical schema is already in xs,
                                ' so only the type is returned.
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
                ' Adds the DataSet schema to xs when no identical written copy was found among its
                ' schemas.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class LorvoVexChargesChartRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table, cast once in the constructor, so each property can reach its
            ''' column object without looking the column up by name.
            ''' </summary>
            Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable
            
            ''' <summary>
            ''' The cast to LorvoVexChargesChartDataTable throws if the row is built by a table of
            ''' any other type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableLorvoVexChargesChart = CType(Me.Table,LorvoVexChargesChartDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter converts the stored object to String under Visual Basic conversion rules,
            ''' since Option Strict is Off. No DBNull check or exception wrapping is done here,
            ''' unlike FixAmount and Rate in LorvoVexChargesCodeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesChart.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qChargesType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesChart.qChargesTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.qChargesTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter converts the stored value to Date. A value that cannot be converted
            ''' raises InvalidCastException unwrapped.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexChargesChart.KeyInDateColumn),Date)
                End Get
                Set
                    ' Setters assign through the DataRow indexer, which checks the value against
                    ' the column's DataType and updates the row's change state.
                    Me(Me.tableLorvoVexChargesChart.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesChart.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesChart.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexChargesCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Caches the owning LorvoVexChargesCodeDataTable in tableLorvoVexChargesCode for the
            ''' property accessors below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableLorvoVexChargesCode = CType(Me.Table,LorvoVexChargesCodeDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qChargesType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesCode.qChargesTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.qChargesTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableLorvoVexChargesCode.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Method() As Integer
                Get
                    ' The stored value is converted to Integer under Visual Basic conversion
                    ' rules, so a convertible value of another type is converted rather than
                    ' rejected.
                    Return CType(Me(Me.tableLorvoVexChargesCode.MethodColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.MethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property minValue() As Decimal
                Get
                    ' minValue is returned as Decimal from its column with no DBNull guard, like
                    ' the properties above it.
                    Return CType(Me(Me.tableLorvoVexChargesCode.minValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.minValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the properties above, this getter catches InvalidCastException and rethrows
            ''' it as StrongTypingException, with the original exception as the inner one. Every
            ''' cast failure, not only DBNull, is reported with the same DBNull message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableLorvoVexChargesCode.FixAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FixAmount' in table 'LorvoVexChargesCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.FixAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Rate uses the same wrapping as FixAmount, for a Double column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableLorvoVexChargesCode.RateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'LorvoVexChargesCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLorvoVexChargesCode.RateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
