' Part of a typed DataSet: two typed table classes that describe themselves to XML serialization,
' and two typed row classes whose properties read and write column values through column objects
' cached from their owning table. Each GetTypedTableSchema builds a complex type naming the table
' class and the DataSet namespace. It then adds the DataSet schema to the caller's XmlSchemaSet
' unless a byte comparison finds it already registered. The roll-pending table creates typed rows
' through NewRowFromBuilder and re-raises each base row event as a typed event after the base
' handlers run. Row getters cast the stored value, and two of them turn a DBNull cast failure into
' StrongTypingException.
Option Strict Off
Option Explicit On


Namespace RS_UtilityService
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class spSelectRollPendingListDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSelectRollPendingListRow)
        
        ''' <summary>
        ''' Returns the XML complex type for this table and makes sure xs holds the DataSet schema
        ''' that the type refers to. The caller supplies the schema set being built and may call
        ''' this once per table, so the schema must not be added twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh, empty DataSet is created only to read its Namespace and its serializable
            ' schema; no rows are involved.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, so an
            ' inline schema may precede the data. Lax means such elements are validated only when
            ' a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard sets MinOccurs to 1 and leaves MaxOccurs at its default of 1, so
            ' exactly one diffgram element must follow.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed-value attributes record the DataSet namespace and the table class name in the
            ' type, which lets a reader map the XML back to this class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spSelectRollPendingListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison happens only when xs already has schemas under the same target namespace;
            ' otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds dsSchema serialized once, while s2 is reused for every candidate schema
                ' found in xs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the previous candidate's bytes, so its length
                        ' reflects only the current candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading, since they
                        ' cannot compare equal byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the walk stops when s1
                            ' reaches its end or two bytes differ. Example with 3-byte streams: if
                            ' all bytes match, Position ends at 3, equal to Length; if the first
                            ' bytes differ, ReadByte has moved Position to 1, so the test below
                            ' fails.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add at the end, so the schema already in
                                ' the set is not registered a second time.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return and any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema under this namespace or when no candidate passed the
            ' comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_LorvoVexRollPendingListDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_LorvoVexRollPendingListRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so column setup counts as one initialization.
        ''' TableName is set before that runs.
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
        ''' Copies only the settings in which the source table differs from its DataSet, so anything
        ''' the table inherits stays inherited. table.DataSet is read without a null check, so the
        ''' source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form rather than by reference.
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
        
        ''' <summary>
        ''' Used by binary deserialization: the base constructor restores the table, then InitVars
        ''' refreshes any cached column references.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) hides it from design-time property grids.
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
        ''' The cast is valid because NewRowFromBuilder creates every row of this table as this
        ''' type. An out-of-range index raises from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_LorvoVexRollPendingListRow
            Get
                Return CType(Me.Rows(index),sp_LorvoVexRollPendingListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event is raised from the matching OnRow override after the base DataTable
        ''' handlers have run, and only when it has subscribers.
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
        ''' The row should come from Newsp_LorvoVexRollPendingListRow. Rows.Add throws if the row
        ''' already belongs to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
            Dim rowsp_LorvoVexRollPendingListRow As sp_LorvoVexRollPendingListRow = CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
            ' With an empty array, ItemArray assigns no values, so every column keeps its default
            ' before the row is added.
            Dim columnValuesArray() As Object = New Object() {}
            rowsp_LorvoVexRollPendingListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_LorvoVexRollPendingListRow)
            Return rowsp_LorvoVexRollPendingListRow
        End Function
        
        ''' <summary>
        ''' Base Clone creates the copy through CreateInstance, so the cast holds. InitVars then
        ''' points the copy's cached column references at its own columns rather than the
        ''' original's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_LorvoVexRollPendingListDataTable = CType(MyBase.Clone,sp_LorvoVexRollPendingListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_LorvoVexRollPendingListDataTable()
        End Function
        
        ''' <summary>
        ''' Called after Clone and after deserialization to rebind cached column references; it has
        ''' no body here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_LorvoVexRollPendingListRow() As sp_LorvoVexRollPendingListRow
            ' The new row stays detached until it is passed to Addsp_LorvoVexRollPendingListRow.
            Return CType(Me.NewRow,sp_LorvoVexRollPendingListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row made by NewRow comes through here, which is what makes the casts to
            ' sp_LorvoVexRollPendingListRow valid.
            Return New sp_LorvoVexRollPendingListRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class its rows are, matching what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_LorvoVexRollPendingListRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so plain RowChanged handlers run before the typed event. The
        ''' check on the hidden event field avoids building event arguments when nobody is
        ''' listening.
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
        ''' Runs before a change is committed, so a typed handler that throws can still stop the
        ''' change, just as a base handler can.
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
        ''' Raised after deletion, when the row's current values are no longer readable.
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
        ''' Raised before deletion, while the row's values can still be read.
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
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so a later data
        ''' adapter update will not see it as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_LorvoVexRollPendingListRow(ByVal row As sp_LorvoVexRollPendingListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema logic as the other table's GetTypedTableSchema; only the fixed tableTypeName
        ''' differs. The XmlSchemaProviderAttribute on this class names this method as the source of
        ''' its XML type.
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
            attribute2.FixedValue = "sp_LorvoVexRollPendingListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexChargesChartRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached by the constructor so each property can reach its column
        ''' object without casting Me.Table again.
        ''' </summary>
        Private tableLorvoVexChargesChart As LorvoVexChargesChartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once so that each property reaches its column object
            ' directly. The cast requires the row to belong to a LorvoVexChargesChartDataTable.
            Me.tableLorvoVexChargesChart = CType(Me.Table,LorvoVexChargesChartDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter casts without a Try, so a DBNull value raises InvalidCastException rather
        ''' than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexChargesChart.qFundCodeColumn),String)
            End Get
            Set
                ' The setter stores the value through the indexer, which raises the table's
                ' Changing and Changed row events.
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
        ''' CType to Date fails with InvalidCastException when the column holds DBNull, because
        ''' there is no catch here.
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
        ''' As with qFundCode, a DBNull value makes the getter throw InvalidCastException.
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
        ''' Caches the owning table for the properties below. The cast requires the row to belong to
        ''' a LorvoVexChargesCodeDataTable.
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
        ''' The stored value is converted to Integer, so a DBNull value raises InvalidCastException.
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
        ''' Unlike FixAmount and Rate, this getter does not wrap a DBNull cast failure in
        ''' StrongTypingException.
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
        
        ''' <summary>
        ''' A DBNull value makes the cast throw InvalidCastException. That exception is rethrown as
        ''' StrongTypingException with the column and table named and the original kept as the inner
        ''' exception.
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
                ' The setter takes a Decimal, so DBNull cannot be stored through this property.
                Me(Me.tableLorvoVexChargesCode.FixAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as FixAmount, except that the stored value is cast to Double.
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
