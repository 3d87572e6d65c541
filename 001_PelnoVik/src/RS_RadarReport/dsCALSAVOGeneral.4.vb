' Two typed tables nested in the dsCALSAVOGeneral dataset live here: one holds a pair of required
' string columns, qRepID and RepDesc, and the other holds tree entries keyed by an auto-numbered
' integer AWT_ID. In each table, InitClass builds the columns once in the public constructor and
' stores them in private fields. After a clone or deserialization, InitVars rebinds those fields
' by column name, so the names in both methods must stay in step. Row events from the base
' DataTable are re-raised as typed events carrying the typed row. GetTypedTableSchema describes
' the first table to XML serialization and adds the dataset's schema to the supplied set only when
' its byte comparison finds no matching schema already there.
Option Strict Off
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the columns, but it
            ''' leaves the copy's cached column fields unset, so InitVars must run before the copy
            ''' is returned; otherwise every field-based column access on the clone would see
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast holds because CreateInstance returns this same table type rather than a
                ' plain DataTable.
                Dim cln As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable = CType(MyBase.Clone,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs an empty table of the same type, for
            ''' example inside Clone; returning any other type would make the cast in Clone fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable()
            End Function
            
            ''' <summary>
            ''' The lookup by name returns Nothing rather than throwing when a column is absent, so
            ''' a renamed column in InitClass would leave its field silently empty here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRepID = MyBase.Columns("qRepID")
                Me.columnRepDesc = MyBase.Columns("RepDesc")
            End Sub
            
            ''' <summary>
            ''' Both columns are non-nullable strings capped at 50 characters, so adding a row with
            ''' either left as DBNull raises NoNullAllowedException, and a longer string raises
            ''' ArgumentException. The order of the Add calls fixes ItemArray positions: qRepID is
            ''' at index 0 and RepDesc at index 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRepID = New Global.System.Data.DataColumn("qRepID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepID)
                Me.columnRepDesc = New Global.System.Data.DataColumn("RepDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepDesc)
                Me.columnqRepID.AllowDBNull = false
                Me.columnqRepID.MaxLength = 50
                Me.columnRepDesc.AllowDBNull = false
                Me.columnRepDesc.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder below, so the cast always succeeds; the row
            ''' stays detached until it is passed to Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow() As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
                Return CType(Me.NewRow,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this hook every time it materializes a row, including during
            ''' loads and merges, which is what makes the typed casts in the event handlers and
            ''' accessors hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table so that row arrays it creates
            ''' internally use this element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers see the change before
            ''' typed ones. The implicit ...Event backing field is Nothing when no handler is
            ''' attached, and the check skips building event arguments in that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanged(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This runs before the proposed change is applied and passes the same row and
            ''' DataRowAction to typed subscribers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanging(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row's state is Deleted, so a handler that reads its current values
            ''' gets DeletedRowInaccessibleException; it has to read the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleted(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Unlike the Deleted notification, this fires while the row's current values can still
            ''' be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleting(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once rather than only marking it Deleted, so it
            ''' leaves no pending delete in the table's changes; a row not held by this table causes
            ''' an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal row As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute on a typed table names this method, and XmlSerializer
            ''' calls it to describe the table. The returned type is a sequence of any number of lax
            ''' elements from the XSD namespace, followed by at least one diffgram element. Fixed
            ''' attributes carry the dataset namespace and this table's type name, and as a side
            ''' effect the dataset schema is registered in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only for its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as the unbounded upper limit for occurrences.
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
                attribute2.FixedValue = "paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' When xs already holds schemas under the same target namespace, each one is
                ' serialized and compared against the dataset schema, so that repeated calls for
                ' tables of the same dataset do not add the schema again.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema's bytes once; s2 is reused for each candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops leftover bytes from an
                            ' earlier, longer candidate from staying in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop is
                            ' skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams together and advances
                                ' both positions; the loop ends at the first unequal pair or when
                                ' s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A comparison that reached the end of s1 counts as a match, so
                                ' the schema is treated as already present and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every path, including the early Return inside
                        ' the loop, so both streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schemas under that namespace or no candidate
                ' passed the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass in the public constructor and reset by
            ''' InitVars after Clone or deserialization; the typed column properties below return
            ''' these fields directly.
            ''' </summary>
            Private columnAWT_ID As Global.System.Data.DataColumn
            
            Private columnAWT_Title As Global.System.Data.DataColumn
            
            Private columnAWT_Icon As Global.System.Data.DataColumn
            
            Private columnAWT_ToolTip As Global.System.Data.DataColumn
            
            Private columnAWT_AWT_ID As Global.System.Data.DataColumn
            
            Private columnAWT_AW_ID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass, and BeginInit and EndInit bracket the column and
            ''' constraint setup in the table's initialization mode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_ReportWizardTree"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' This copies only table-level settings from another table and creates no columns.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's dataset, so otherwise they keep following whatever dataset this table
            ''' joins. Locales are compared by their culture-name strings. table.DataSet must be
            ''' set, or the comparisons throw NullReferenceException.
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
            ''' The base restores columns and rows from the serialized data, so only InitVars is
            ''' needed to rebind the fields; calling InitClass here would try to add the same
            ''' columns a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties, this returns Nothing if InitVars could not find a
            ''' column by that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_TitleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Title
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IconColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_Icon
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_ToolTipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_ToolTip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AWT_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AWT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AW_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAWT_AW_ID
                End Get
            End Property
            
            ''' <summary>
            ''' This is just Rows.Count; Browsable(false) keeps it out of designer property grids.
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
            ''' This indexes by position in Rows, not by AWT_ID, and an index outside 0 to Count - 1
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _ReportWizardTreeRow
                Get
                    Return CType(Me.Rows(index),_ReportWizardTreeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These events are raised from the row-event overrides below with the row already cast
            ''' to _ReportWizardTreeRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowChanging As _ReportWizardTreeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowChanged As _ReportWizardTreeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowDeleting As _ReportWizardTreeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowDeleted As _ReportWizardTreeRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's New_ReportWizardTreeRow; adding it enforces
            ''' Constraint1, so a duplicate AWT_ID throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The AWT_ID slot in the array is Nothing, so the auto-increment assigns the key: on
            ''' an empty table the first call yields -1 and the second -2. The array order must
            ''' match the column order in InitClass, or values land in the wrong columns or fail
            ''' type conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_ReportWizardTreeRow(ByVal AWT_Title As String, ByVal AWT_Icon As Integer, ByVal AWT_ToolTip As String, ByVal AWT_AWT_ID As Integer, ByVal AWT_AW_ID As String) As _ReportWizardTreeRow
                Dim row_ReportWizardTreeRow As _ReportWizardTreeRow = CType(Me.NewRow,_ReportWizardTreeRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, AWT_Title, AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID}
                row_ReportWizardTreeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_ReportWizardTreeRow)
                Return row_ReportWizardTreeRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key, which Constraint1 supplies on AWT_ID; it returns
            ''' Nothing when no row has the given ID, so callers must check before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAWT_ID(ByVal AWT_ID As Integer) As _ReportWizardTreeRow
                Return CType(Me.Rows.Find(New Object() {AWT_ID}),_ReportWizardTreeRow)
            End Function
            
            ''' <summary>
            ''' The same clone-then-rebind sequence as the first table; without InitVars, the
            ''' clone's column properties would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _ReportWizardTreeDataTable = CType(MyBase.Clone,_ReportWizardTreeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _ReportWizardTreeDataTable()
            End Function
            
            ''' <summary>
            ''' The names must match those in InitClass exactly; a name that is not found leaves its
            ''' field set to Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnAWT_ID = MyBase.Columns("AWT_ID")
                Me.columnAWT_Title = MyBase.Columns("AWT_Title")
                Me.columnAWT_Icon = MyBase.Columns("AWT_Icon")
                Me.columnAWT_ToolTip = MyBase.Columns("AWT_ToolTip")
                Me.columnAWT_AWT_ID = MyBase.Columns("AWT_AWT_ID")
                Me.columnAWT_AW_ID = MyBase.Columns("AWT_AW_ID")
            End Sub
            
            ''' <summary>
            ''' AWT_ID is the only column that may not be DBNull. The other five accept DBNull, with
            ''' string limits of 50 for AWT_Title, 200 for AWT_ToolTip and 50 for AWT_AW_ID;
            ''' AWT_Icon and AWT_AWT_ID are unconstrained integers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnAWT_ID = New Global.System.Data.DataColumn("AWT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_ID)
                Me.columnAWT_Title = New Global.System.Data.DataColumn("AWT_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_Title)
                Me.columnAWT_Icon = New Global.System.Data.DataColumn("AWT_Icon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_Icon)
                Me.columnAWT_ToolTip = New Global.System.Data.DataColumn("AWT_ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_ToolTip)
                Me.columnAWT_AWT_ID = New Global.System.Data.DataColumn("AWT_AWT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_AWT_ID)
                Me.columnAWT_AW_ID = New Global.System.Data.DataColumn("AWT_AW_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_AW_ID)
                ' The final True makes Constraint1 the table's primary key on AWT_ID, which is
                ' what FindByAWT_ID and Rows.Find depend on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAWT_ID}, true))
                Me.columnAWT_ID.AutoIncrement = true
                ' With a seed of -1 and a step of -1, the keys the table generates run -1, -2, -3
                ' and so on, so they are never zero or positive.
                Me.columnAWT_ID.AutoIncrementSeed = -1
                Me.columnAWT_ID.AutoIncrementStep = -1
                Me.columnAWT_ID.AllowDBNull = false
                ' ReadOnly means that once a row is in the table, assigning AWT_ID throws
                ' ReadOnlyException, so keys come from the auto-increment or from loaded data.
                Me.columnAWT_ID.ReadOnly = true
                Me.columnAWT_ID.Unique = true
                Me.columnAWT_Title.MaxLength = 50
                Me.columnAWT_ToolTip.MaxLength = 200
                Me.columnAWT_AW_ID.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The returned row is detached, so it is not visible to Count, Item or FindByAWT_ID
            ''' until it goes through Add_ReportWizardTreeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_ReportWizardTreeRow() As _ReportWizardTreeRow
                Return CType(Me.NewRow,_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _ReportWizardTreeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_ReportWizardTreeRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, and the typed event fires only when a handler is
            ''' attached to the implicit backing field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._ReportWizardTreeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanged(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This fires before the change is applied and passes typed subscribers the same row
            ''' and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._ReportWizardTreeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanging(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
