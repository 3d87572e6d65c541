' Defines two strongly typed tables nested in the dsCALSAVOGeneral DataSet: one holds parameter
' text and a sequence number keyed by task and report, the other holds per-user, per-task
' parameter settings. Each table creates its columns and composite unique key in InitClass, and
' InitVars re-reads its column fields by name after cloning or deserialization so the typed
' accessors point at the live columns. NewRowFromBuilder makes the base NewRow return the typed
' row class, which every CType on a new row relies on. Row change and delete notifications from
' the base DataTable are re-raised as typed events only when a handler is attached. The schema
' provider merges the DataSet schema into a caller's schema set, skipping the add when its byte
' comparison matches an existing schema for the same namespace.
Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _CollateParamDataTable
        Inherits Global.System.Data.TypedTableBase(Of _CollateParamRow)
        
        ''' <summary>
        ''' Values go into ItemArray by position, so the array order must match the column order
        ''' built in InitClass. Rows.Add then applies the constraints: adding (7, "R1", ...) twice
        ''' breaks the unique key on Task_ID and Report_ID and throws on the second call, and a
        ''' Report_ID longer than 50 characters is rejected by MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_CollateParamRow(ByVal Task_ID As Integer, ByVal Report_ID As String, ByVal Parameter As String, ByVal Sequence As Integer) As _CollateParamRow
            Dim row_CollateParamRow As _CollateParamRow = CType(Me.NewRow,_CollateParamRow)
            Dim columnValuesArray() As Object = New Object() {Task_ID, Report_ID, Parameter, Sequence}
            row_CollateParamRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_CollateParamRow)
            Return row_CollateParamRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key, which InitClass sets through the unique
        ''' constraint on Task_ID then Report_ID, so the key values must be passed in that order.
        ''' When no row matches, Find returns Nothing and the cast passes Nothing through to the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByTask_IDReport_ID(ByVal Task_ID As Integer, ByVal Report_ID As String) As _CollateParamRow
            Return CType(Me.Rows.Find(New Object() {Task_ID, Report_ID}),_CollateParamRow)
        End Function
        
        ''' <summary>
        ''' InitVars re-reads each column field by name from the clone's own Columns collection, so
        ''' the clone's typed accessors use its columns and not ones taken from any earlier setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _CollateParamDataTable = CType(MyBase.Clone,_CollateParamDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy build their result through this override, so they yield a
        ''' _CollateParamDataTable rather than a plain DataTable, which is what lets the CType in
        ''' Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _CollateParamDataTable()
        End Function
        
        ''' <summary>
        ''' Lookup is by column name, so these names must match the names given in InitClass. A name
        ''' missing from Columns leaves its field Nothing, and later use of that field then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTask_ID = MyBase.Columns("Task_ID")
            Me.columnReport_ID = MyBase.Columns("Report_ID")
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnSequence = MyBase.Columns("Sequence")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order Task_ID, Report_ID, Parameter, Sequence, and that
            ' order fixes the ItemArray positions used by Add_CollateParamRow.
            Me.columnTask_ID = New Global.System.Data.DataColumn("Task_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTask_ID)
            Me.columnReport_ID = New Global.System.Data.DataColumn("Report_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_ID)
            Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            ' The final True marks this constraint as the primary key, which Rows.Find in
            ' FindByTask_IDReport_ID needs in order to work.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("_CollateParamKey1", New Global.System.Data.DataColumn() {Me.columnTask_ID, Me.columnReport_ID}, true))
            Me.columnTask_ID.AllowDBNull = false
            Me.columnReport_ID.AllowDBNull = false
            Me.columnReport_ID.MaxLength = 50
            Me.columnParameter.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Parameter has no practical length limit, while
            ' Report_ID above is capped at 50 characters.
            Me.columnParameter.MaxLength = 2147483647
            Me.columnSequence.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The row is detached until it is passed to Rows.Add. No column has a default value, and
        ''' all four refuse DBNull, so every field must be set before adding or the add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_CollateParamRow() As _CollateParamRow
            Return CType(Me.NewRow,_CollateParamRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow builds each row through this hook. Returning the typed row here is what
        ''' makes the CType(Me.NewRow, _CollateParamRow) casts elsewhere valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _CollateParamRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates rows of
        ''' this table's row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_CollateParamRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event run before the
            ' typed one. The backing field is Nothing while no handler is attached, and then no
            ' typed event arguments are built.
            MyBase.OnRowChanged(e)
            If (Not (Me._CollateParamRowChangedEvent) Is Nothing) Then
                RaiseEvent _CollateParamRowChanged(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed, so a typed handler here sees the row while the
            ' change is still pending.
            MyBase.OnRowChanging(e)
            If (Not (Me._CollateParamRowChangingEvent) Is Nothing) Then
                RaiseEvent _CollateParamRowChanging(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this event runs the row is in the Deleted state, so handlers can read
            ' its values only through DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me._CollateParamRowDeletedEvent) Is Nothing) Then
                RaiseEvent _CollateParamRowDeleted(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the delete takes effect, so handlers can still read the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me._CollateParamRowDeletingEvent) Is Nothing) Then
                RaiseEvent _CollateParamRowDeleting(Me, New _CollateParamRowChangeEvent(CType(e.Row,_CollateParamRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once, unlike DataRow.Delete, which only marks it
        ''' Deleted, so no pending delete stays in the table for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_CollateParamRow(ByVal row As _CollateParamRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type used when this table is serialized on its own. Its sequence
        ''' allows any number of elements from the XML Schema namespace followed by exactly one
        ''' diffgram element. Two fixed attributes record the DataSet namespace and the table type
        ''' name, and the DataSet schema is added to xs unless a matching copy is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is written out as unbounded, so together with
            ' MinOccurs 0 the schema elements are optional and may repeat.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace is read from a new dsCALSAVOGeneral. It therefore follows the
            ' DataSet's declared namespace, not any instance that was changed at run time.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_CollateParamDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Serializes the DataSet's full schema so that it can be compared with schemas already
            ' held in xs under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reread for every candidate, while s2 is cleared with
                    ' SetLength(0) and rewritten for each schema found under the namespace.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length skip the byte loop entirely and go on to the
                        ' next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step and the loop stops at the first
                            ' unequal pair of bytes or when s1 runs out. Only a loop that ends
                            ' with s1.Position equal to s1.Length counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An early return on a match leaves xs untouched, so the same
                                ' schema is not added twice. The Finally block still closes both
                                ' streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on every path, including the early return, so both
                    ' memory streams are closed however the comparison ends.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds nothing under the target namespace or when no candidate
            ' matched. The DataSet schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _CollateParamSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of _CollateParamSettingRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass when the table is built and reset by InitVars after
        ''' deserialization or cloning. The typed column properties below return them as they stand.
        ''' </summary>
        Private columnUser_ID As Global.System.Data.DataColumn
        
        Private columnTask_ID As Global.System.Data.DataColumn
        
        Private columnTaskName As Global.System.Data.DataColumn
        
        Private columnParameter As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnSubSearchInfo As Global.System.Data.DataColumn
        
        Private columnDefValue As Global.System.Data.DataColumn
        
        Private columnArrCaption As Global.System.Data.DataColumn
        
        Private columnMailGroup As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before the columns are created. BeginInit and EndInit bracket InitClass
        ''' so that the columns and constraint are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_CollateParamSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The source table must belong to a DataSet, because the DataSet's settings are read.
        ''' CaseSensitive, Locale and Namespace are copied only when the table overrides its
        ''' DataSet, so otherwise the new table takes them from whatever DataSet it joins. Locales
        ''' are compared by their ToString names. This constructor adds no columns and leaves the
        ''' column fields unset.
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
        ''' The base constructor restores the schema and rows from the serialized data, and InitVars
        ''' then binds the column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the other column properties below, this returns the stored field, which stays
        ''' Nothing if neither InitClass nor InitVars has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property User_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Task_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTask_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaskNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubSearchInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSearchInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrCaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrCaption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailGroup
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this property from designer property grids. The value always
        ''' equals Rows.Count, so it counts every row in the collection, including any marked
        ''' Deleted.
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
        ''' The index is zero-based and goes straight to the Rows collection, so an index outside
        ''' the range 0 to Count - 1 throws there. The cast holds because NewRowFromBuilder makes
        ''' every row a _CollateParamSettingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _CollateParamSettingRow
            Get
                Return CType(Me.Rows(index),_CollateParamSettingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _CollateParamSettingRowChanging As _CollateParamSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _CollateParamSettingRowChanged As _CollateParamSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _CollateParamSettingRowDeleting As _CollateParamSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _CollateParamSettingRowDeleted As _CollateParamSettingRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's New_CollateParamSettingRow. A row that already
        ''' belongs to a table is refused, and the unique key and non-null rules are checked as it
        ''' is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_CollateParamSettingRow(ByVal row As _CollateParamSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Task_ID is not a parameter: its slot is Nothing, so the auto-increment column supplies
        ''' the value. Generated IDs run -1, -2, -3 and so on, and the row is returned so callers
        ''' can read the ID given to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_CollateParamSettingRow(ByVal User_ID As String, ByVal TaskName As String, ByVal Parameter As String, ByVal Type As String, ByVal SubSearchInfo As String, ByVal DefValue As String, ByVal ArrCaption As String, ByVal MailGroup As String) As _CollateParamSettingRow
            Dim row_CollateParamSettingRow As _CollateParamSettingRow = CType(Me.NewRow,_CollateParamSettingRow)
            Dim columnValuesArray() As Object = New Object() {User_ID, Nothing, TaskName, Parameter, Type, SubSearchInfo, DefValue, ArrCaption, MailGroup}
            row_CollateParamSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_CollateParamSettingRow)
            Return row_CollateParamSettingRow
        End Function
        
        ''' <summary>
        ''' The key values must follow the constraint order, User_ID and then Task_ID. Comparison of
        ''' User_ID follows the table's CaseSensitive setting, and when nothing matches, Nothing is
        ''' returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByUser_IDTask_ID(ByVal User_ID As String, ByVal Task_ID As Integer) As _CollateParamSettingRow
            Return CType(Me.Rows.Find(New Object() {User_ID, Task_ID}),_CollateParamSettingRow)
        End Function
        
        ''' <summary>
        ''' InitVars runs after the base copy, so the clone's typed accessors use the clone's own
        ''' columns, as in the other table above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _CollateParamSettingDataTable = CType(MyBase.Clone,_CollateParamSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy build their result through this override, so the CType in Clone
        ''' gets a _CollateParamSettingDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _CollateParamSettingDataTable()
        End Function
        
        ''' <summary>
        ''' Names must match those used in InitClass. A name that is not found leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUser_ID = MyBase.Columns("User_ID")
            Me.columnTask_ID = MyBase.Columns("Task_ID")
            Me.columnTaskName = MyBase.Columns("TaskName")
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnType = MyBase.Columns("Type")
            Me.columnSubSearchInfo = MyBase.Columns("SubSearchInfo")
            Me.columnDefValue = MyBase.Columns("DefValue")
            Me.columnArrCaption = MyBase.Columns("ArrCaption")
            Me.columnMailGroup = MyBase.Columns("MailGroup")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creation order sets the ItemArray positions, with User_ID at index 0 and Task_ID at
            ' index 1, and Add_CollateParamSettingRow's value array depends on that order.
            Me.columnUser_ID = New Global.System.Data.DataColumn("User_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_ID)
            Me.columnTask_ID = New Global.System.Data.DataColumn("Task_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTask_ID)
            Me.columnTaskName = New Global.System.Data.DataColumn("TaskName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskName)
            Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnSubSearchInfo = New Global.System.Data.DataColumn("SubSearchInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSearchInfo)
            Me.columnDefValue = New Global.System.Data.DataColumn("DefValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefValue)
            Me.columnArrCaption = New Global.System.Data.DataColumn("ArrCaption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrCaption)
            Me.columnMailGroup = New Global.System.Data.DataColumn("MailGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailGroup)
            ' True makes User_ID and Task_ID the primary key, and FindByUser_IDTask_ID depends on
            ' that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUser_ID, Me.columnTask_ID}, true))
            Me.columnUser_ID.AllowDBNull = false
            ' User_ID values longer than 10 characters are rejected when they are set.
            Me.columnUser_ID.MaxLength = 10
            Me.columnTask_ID.AutoIncrement = true
            ' With a seed of -1 and a step of -1, generated IDs run -1, -2, -3, so they stay
            ' negative and never overlap zero or positive Task_ID values.
            Me.columnTask_ID.AutoIncrementSeed = -1
            Me.columnTask_ID.AutoIncrementStep = -1
            Me.columnTask_ID.AllowDBNull = false
            ' ReadOnly stops Task_ID from being assigned once the row is in the table. The value
            ' therefore comes from the auto-increment or from data loaded into the table.
            Me.columnTask_ID.ReadOnly = true
            Me.columnTaskName.AllowDBNull = false
            Me.columnTaskName.MaxLength = 50
            ' Every text column below refuses DBNull and has no default, so each one must be given
            ' a value before a row is added. Their length limit is Integer.MaxValue, so none is
            ' capped in practice.
            Me.columnParameter.AllowDBNull = false
            Me.columnParameter.MaxLength = 2147483647
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 2147483647
            Me.columnSubSearchInfo.AllowDBNull = false
            Me.columnSubSearchInfo.MaxLength = 2147483647
            Me.columnDefValue.AllowDBNull = false
            Me.columnDefValue.MaxLength = 2147483647
            Me.columnArrCaption.AllowDBNull = false
            Me.columnArrCaption.MaxLength = 2147483647
            Me.columnMailGroup.AllowDBNull = false
            Me.columnMailGroup.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with Task_ID already drawn from the auto-increment. The row is
        ''' not part of the table until it is passed to Add_CollateParamSettingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_CollateParamSettingRow() As _CollateParamSettingRow
            Return CType(Me.NewRow,_CollateParamSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Gives the base NewRow the typed row class, so the casts in
            ' New_CollateParamSettingRow and Item succeed.
            Return New _CollateParamSettingRow(builder)
        End Function
        
    End Class
    
End Class
End Namespace
