' Part of the dsCALSAVOGeneral typed DataSet. It finishes the
' paaDORDAVIORepWizCALSAVOSelectUngroupReportID table's row factory, typed row events and XML
' schema provider, and defines the six-column _ReportWizardTree table. A new _ReportWizardTree
' table builds its columns in InitClass. Clone and the deserialization constructor instead rebind
' the cached column fields to existing columns through InitVars. Each row event override first
' runs the base DataTable handler and then raises a matching typed event carrying the row cast to
' its typed class. GetTypedTableSchema, named by XmlSchemaProviderAttribute, describes a table as
' inline schema plus diffgram content and adds the dataset schema to the caller's schema set when
' no identical copy is found.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            
            ''' <summary>
            ''' The base class calls this whenever it needs a row, so NewRow and row loading produce
            ''' paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow instances rather than plain DataRow objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table; it has to name the same type that
            ''' NewRowFromBuilder constructs, or the table's typed collection and its row factory
            ''' would disagree.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain DataTable.RowChanged subscribers hear of
                ' the change before typed subscribers; the null check skips building the typed
                ' event args when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row depends on every row in this table having been built by
                    ' NewRowFromBuilder as the typed row class.
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanged(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the proposed value is committed; an exception thrown by a handler
                ' propagates out of the edit and stops the change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanging(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so handlers can read its
                ' values only through DataRowVersion.Original; reading current values throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleted(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row is still readable, so this is the last point at which
                ' handlers can inspect its current values before deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleting(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal row As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                ' Rows.Remove deletes the row and accepts that deletion at once, so the row
                ' becomes detached and no pending delete remains for a later database update; use
                ' the row's Delete method to keep one.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type is a sequence of any number of elements from the XML Schema
                ' namespace (the inline schema), followed by exactly one diffgram element, plus
                ' two fixed attributes naming the dataset namespace and the table class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema; no data from it is used.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema optional and
                ' unbounded in count.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 require the diffgram element exactly
                ' once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed values mean a document validated against this type must carry exactly this
                ' namespace and the table class name shown below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs at the end unless an identical schema under
                ' the same target namespace is already present, which is checked below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds some schema for this
                ' target namespace; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, while each candidate
                        ' schema from the set is serialized into s2 in turn for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before every candidate, so bytes from a
                            ' previous, longer candidate cannot remain and skew the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter; candidates of
                            ' another size are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step from position 0 while bytes match.
                                ' For two identical 3-byte streams the loop reads all three pairs
                                ' and ends with s1.Position = 3 = s1.Length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: type is returned early
                                ' and xs is left unchanged, so the same schema is not added twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or no candidate matched; both
                ' this path and the early return give back the same type object.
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
            ''' Column fields are cached so the typed column properties and the row class can avoid
            ''' name lookups; InitClass creates them on construction, and InitVars rebinds them
            ''' after deserialization or Clone.
            ''' </summary>
            Private columnAWT_ID As Global.System.Data.DataColumn
            
            Private columnAWT_Title As Global.System.Data.DataColumn
            
            Private columnAWT_Icon As Global.System.Data.DataColumn
            
            Private columnAWT_ToolTip As Global.System.Data.DataColumn
            
            Private columnAWT_AWT_ID As Global.System.Data.DataColumn
            
            Private columnAWT_AW_ID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass runs, and BeginInit/EndInit bracket the
            ''' column and constraint setup so the table completes initialization once, at EndInit.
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
            ''' Copies only table-level settings from another table, not columns or rows.
            ''' table.DataSet must not be Nothing, because it is read on the next line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's owning dataset; otherwise this table keeps its own inherited values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string name rather than by reference, so two equal
                ' cultures held in distinct CultureInfo objects count as the same.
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
            ''' The base constructor restores the columns from the serialized data, so InitClass is
            ''' not called here (it would add duplicate columns); InitVars only re-links the cached
            ''' fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties below return the cached fields, which stay Nothing if InitVars
            ''' was given a schema lacking that column name.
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
            ''' Hidden from designers by Browsable(false). It counts every entry in Rows, including
            ''' rows marked Deleted that have not yet been accepted.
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
            ''' Valid indexes run from 0 to Count - 1; an index outside that range throws from the
            ''' underlying Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As _ReportWizardTreeRow
                Get
                    Return CType(Me.Rows(index),_ReportWizardTreeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events raised by the OnRow overrides below, each after the corresponding base
            ''' DataTable event.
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
            ''' The row must come from this table's New_ReportWizardTreeRow or NewRow and must not
            ''' already belong to a table; adding it runs the unique constraint on AWT_ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, with values given in InitClass column
            ''' order; AWT_ID takes no parameter because the table assigns it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_ReportWizardTreeRow(ByVal AWT_Title As String, ByVal AWT_Icon As Integer, ByVal AWT_ToolTip As String, ByVal AWT_AWT_ID As Integer, ByVal AWT_AW_ID As String) As _ReportWizardTreeRow
                Dim row_ReportWizardTreeRow As _ReportWizardTreeRow = CType(Me.NewRow,_ReportWizardTreeRow)
                ' Nothing in the AWT_ID slot leaves the auto-increment value from NewRow in place:
                ' in an empty table the first row gets -1, the second -2, and so on.
                Dim columnValuesArray() As Object = New Object() {Nothing, AWT_Title, AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID}
                ' Assigning ItemArray applies MaxLength, so a title longer than 50 characters or a
                ' tooltip longer than 200 throws here, before the row is added.
                row_ReportWizardTreeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_ReportWizardTreeRow)
                Return row_ReportWizardTreeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAWT_ID(ByVal AWT_ID As Integer) As _ReportWizardTreeRow
                ' Looks up the primary key set by Constraint1 and returns Nothing when no row has
                ' this AWT_ID.
                Return CType(Me.Rows.Find(New Object() {AWT_ID}),_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone makes the new table through CreateInstance and copies the schema
                ' without rows; InitVars then points the clone's cached fields at its own columns,
                ' otherwise they would not refer to the clone's columns.
                Dim cln As _ReportWizardTreeDataTable = CType(MyBase.Clone,_ReportWizardTreeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here is what lets the cast in Clone succeed.
                Return New _ReportWizardTreeDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name, so these strings must stay equal to the names used
                ' in InitClass; a missing name leaves the field Nothing.
                Me.columnAWT_ID = MyBase.Columns("AWT_ID")
                Me.columnAWT_Title = MyBase.Columns("AWT_Title")
                Me.columnAWT_Icon = MyBase.Columns("AWT_Icon")
                Me.columnAWT_ToolTip = MyBase.Columns("AWT_ToolTip")
                Me.columnAWT_AWT_ID = MyBase.Columns("AWT_AWT_ID")
                Me.columnAWT_AW_ID = MyBase.Columns("AWT_AW_ID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the ItemArray order used by Add_ReportWizardTreeRow:
                ' AWT_ID, AWT_Title, AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID.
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
                ' The last argument, true, makes AWT_ID the primary key, which FindByAWT_ID relies
                ' on and which rejects duplicate ids when rows are added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAWT_ID}, true))
                Me.columnAWT_ID.AutoIncrement = true
                ' Seed -1 and step -1 make assigned ids run -1, -2, -3, so table-assigned values
                ' are negative and never collide with each other.
                Me.columnAWT_ID.AutoIncrementSeed = -1
                Me.columnAWT_ID.AutoIncrementStep = -1
                Me.columnAWT_ID.AllowDBNull = false
                ' AWT_ID cannot be null and cannot be changed once the row is in the table; an
                ' assignment then throws ReadOnlyException.
                Me.columnAWT_ID.ReadOnly = true
                Me.columnAWT_ID.Unique = true
                ' String limits: AWT_Title and AWT_AW_ID take at most 50 characters and
                ' AWT_ToolTip at most 200; longer values throw on assignment.
                Me.columnAWT_Title.MaxLength = 50
                Me.columnAWT_ToolTip.MaxLength = 200
                Me.columnAWT_AW_ID.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that already holds its auto-increment AWT_ID; it joins the
            ''' table only when passed to Add_ReportWizardTreeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_ReportWizardTreeRow() As _ReportWizardTreeRow
                Return CType(Me.NewRow,_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Lets the base table create _ReportWizardTreeRow objects for NewRow and for rows
                ' loaded from data, which the casts in Item and the events depend on.
                Return New _ReportWizardTreeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Same order as the other table: base subscribers first, then the typed event,
                ' built only when a typed handler is attached.
                If (Not (Me._ReportWizardTreeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanged(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' A typed handler that throws here aborts the pending change, the same as a
                ' handler on the base RowChanging event.
                If (Not (Me._ReportWizardTreeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanging(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row is already marked Deleted here, so handlers must use the Original
                ' version to read its values.
                If (Not (Me._ReportWizardTreeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleted(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Still readable at this point, so handlers can read current values before the
                ' deletion takes effect.
                If (Not (Me._ReportWizardTreeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleting(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                ' Removes and accepts in one step, so the row is gone from the table with no
                ' pending delete left for a later database update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
