' Supplies typed DataSet pieces: a schema provider for the roll pending list table, a full typed
' table for sp_LorvoVexRollPendingList, and two typed row classes. The table routes NewRow to
' NewRowFromBuilder, so each new row is its typed row class. Each row constructor casts and caches
' its owning table, and the row properties index the row by that table's column objects. The
' table's four row-change hooks call the base first and then raise typed events.
' GetTypedTableSchema builds a wildcard complex type and adds the DataSet schema to the caller's
' set unless a byte-matching copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class spSelectRollPendingListDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSelectRollPendingListRow)
        
        ''' <summary>
        ''' Serves as the XML schema provider for the table type. It returns a complex type that
        ''' accepts lax wildcard content plus two fixed attributes naming the DataSet namespace and
        ''' the table class. As a side effect it makes sure the caller's schema set holds the
        ''' DataSet schema. The same type object is returned whether the schema was added or an
        ''' equal one was found, so callers cannot tell which path ran.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is built only to read its Namespace and its serializable
            ' schema; none of its data is used.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace,
            ' so an inline schema may appear or be absent.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard needs exactly one element from the diffgram namespace, which
            ' carries the table rows in DataSet diffgram format.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the generated type to the DataSet's namespace, so
            ' a reader can locate the matching schema in the set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spSelectRollPendingListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adding a second schema for a target namespace already in the set could clash, so any
            ' existing schemas for that namespace are compared with this one first.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1; each candidate is then
                    ' written into s2 and compared with it byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate, so bytes from a longer
                        ' earlier schema cannot remain at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte lengths are skipped at once. For example, a
                        ' 1200-byte s1 and a 1180-byte candidate are never read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop body is intended: ReadByte advances both streams, and
                            ' the loop stops when s1 reaches its end or two bytes differ. With two
                            ' 1200-byte streams that differ at offset 499, s1 stops at Position
                            ' 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position only equals Length when the read reached the final byte. In
                            ' that case the schema counts as already present, and the method
                            ' returns without adding a copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema for the namespace matched, or when the namespace was
            ' absent from the set.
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
        ''' Builds an unattached table named sp_LorvoVexRollPendingList. BeginInit and EndInit
        ''' bracket InitClass, and InitClass adds no columns here, so the table starts with no
        ''' column definitions.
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
        ''' Copies settings from another table, used when a DataSet rebuilds typed tables.
        ''' CaseSensitive, Locale and Namespace are set only when they differ from the source's
        ''' DataSet, so settings left at the default keep following the DataSet. The source table
        ''' must belong to a DataSet; otherwise table.DataSet is Nothing and the first comparison
        ''' throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference, because two
            ' CultureInfo objects for the same culture can be distinct instances.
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
        ''' Deserialization constructor. The base restores columns and rows from the serialization
        ''' info, and InitVars runs afterwards to re-bind any cached column references. Here
        ''' InitVars binds nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. Browsable(false) hides it from designer property
        ''' grids.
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
        ''' Casts the row at the given index to the typed row. An index outside 0 to Count minus 1
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_LorvoVexRollPendingListRow
            Get
                Return CType(Me.Rows(index),sp_LorvoVexRollPendingListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four typed events is raised only from the matching override below, and only
        ''' while at least one handler is attached.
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
        ''' Adds a row that was made by this table's NewRow or Newsp_LorvoVexRollPendingListRow.
        ''' Rows.Add throws if the row already belongs to a collection or was made by another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The zero-length value array sets no column
        ''' values, so the row is added with its default values.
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
        ''' The base Clone builds its copy through CreateInstance, which is why the cast to this
        ''' typed table succeeds. InitVars is then called on the copy so that any cached column
        ''' references point at the copy's own columns and not at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_LorvoVexRollPendingListDataTable = CType(MyBase.Clone,sp_LorvoVexRollPendingListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Overridden so that the base Clone, and other DataTable code that calls CreateInstance,
        ''' produces this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_LorvoVexRollPendingListDataTable()
        End Function
        
        ''' <summary>
        ''' Called after cloning and deserialization to refresh cached column references. With no
        ''' column fields in this class, it does nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Runs once from the public constructor between BeginInit and EndInit. It defines no
        ''' columns here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' The returned row is detached. It only becomes part of the table after it is passed to
        ''' Addsp_LorvoVexRollPendingListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
            Return CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow, and the casts that rely on it, produce sp_LorvoVexRollPendingListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_LorvoVexRollPendingListRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds, for example when DataTable code
        ''' creates arrays of its rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_LorvoVexRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the plain RowChanged event fires before the typed one.
        ''' The test reads the hidden backing field that VB creates for the event; it is Nothing
        ''' when no handler is attached, which avoids building the typed event arguments for nobody.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_LorvoVexRollPendingListRowChangedEvent) Is Nothing) Then
                ' The cast of e.Row cannot fail for rows of this table, because NewRowFromBuilder
                ' only produces sp_LorvoVexRollPendingListRow.
                RaiseEvent sp_LorvoVexRollPendingListRowChanged(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_LorvoVexRollPendingListRowChangingEvent) Is Nothing) Then
                ' Handlers of this Changing event run before the change is committed, so an
                ' exception thrown from a handler propagates back through the change that raised
                ' it.
                RaiseEvent sp_LorvoVexRollPendingListRowChanging(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Follows the same pattern as the other hooks: the base runs first, then the typed
            ' event fires only when a handler is attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_LorvoVexRollPendingListRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_LorvoVexRollPendingListRowDeleted(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_LorvoVexRollPendingListRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_LorvoVexRollPendingListRowDeleting(Me, New sp_LorvoVexRollPendingListRowChangeEvent(CType(e.Row,sp_LorvoVexRollPendingListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike DataRow.Delete, it
        ''' leaves no Deleted row state behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the schema provider of the roll pending list table above. The only
        ''' difference is the tableTypeName attribute, so a change to the comparison or registration
        ''' logic must be made in both copies.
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
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded count of inline schema
            ' elements.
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
            attribute2.FixedValue = "sp_LorvoVexRollPendingListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema set may hold several schemas for one target namespace. Each is checked in
            ' turn, and the first match ends the search.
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
                            
                            ' The loop advances both streams while their bytes agree; there is
                            ' nothing to do in the body.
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
            ' Reached when no existing schema for the namespace matched, or when the namespace was
            ' absent from the set.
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
        ''' Holds the owning table, typed, so each property can reach its column object without
        ''' casting Me.Table on every access.
        ''' </summary>
        Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The table is cast once and cached. A row whose table is not a
            ' LorvoVexChargesChartDataTable fails here with InvalidCastException.
            MyBase.New(rb)
            Me.tableLorvoVexChargesChart = CType(Me.Table,LorvoVexChargesChartDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes through the cached table's column object rather than by column name.
        ''' Because this getter has no Try block, a DBNull value makes CType throw
        ''' InvalidCastException directly instead of a StrongTypingException.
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
        
        ''' <summary>
        ''' Behaves like qFundCode: the value is stored as a String, and reading DBNull throws
        ''' InvalidCastException.
        ''' </summary>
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
        ''' Reading returns the stored value cast to Date, so a DBNull cell throws
        ''' InvalidCastException. Writing stores the Date value as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexChargesChart.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexChargesChart.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String column accessor that follows the same pattern as the other properties of
        ''' this row.
        ''' </summary>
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
        ''' Casts and caches the owning table in the tableLorvoVexChargesCode field, which every
        ''' property below reads. A row built for a different table type fails here with
        ''' InvalidCastException.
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
        
        ''' <summary>
        ''' The stored value is converted to Integer by CType, so a DBNull cell throws
        ''' InvalidCastException from this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Method() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexChargesCode.MethodColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexChargesCode.MethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the stored value as a Decimal. There is no DBNull handling, unlike FixAmount and
        ''' Rate below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property minValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexChargesCode.minValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexChargesCode.minValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmount() As Decimal
            Get
                ' CType raises InvalidCastException on DBNull. The Catch rethrows it as
                ' StrongTypingException with the original exception as the inner exception, so
                ' callers can catch one typed-data exception.
                Try 
                    Return CType(Me(Me.tableLorvoVexChargesCode.FixAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixAmount' in table 'LorvoVexChargesCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so DBNull cannot be stored through it; clearing the
                ' cell needs the row indexer with DBNull.Value.
                Me(Me.tableLorvoVexChargesCode.FixAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                ' Follows the same pattern as FixAmount: DBNull in the Rate column surfaces as
                ' StrongTypingException wrapping the InvalidCastException.
                Try 
                    Return CType(Me(Me.tableLorvoVexChargesCode.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'LorvoVexChargesCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Double as given. A NaN or infinity is not rejected here, and any
                ' check is left to the column's own constraints.
                Me(Me.tableLorvoVexChargesCode.RateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
