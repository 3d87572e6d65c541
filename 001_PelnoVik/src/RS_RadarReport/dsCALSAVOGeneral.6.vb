' Defines strongly typed DataTable classes nested in the dsCALSAVOGeneral dataset, each with a
' typed row class and cached references to its DataColumns. A new table builds its columns in
' InitClass, while a deserialized or cloned table rebinds the cached fields by column name in
' InitVars. Row helpers wrap the base Rows collection. The OnRow overrides run the base handling
' first, then re-raise each change as a typed event when a handler is attached.
' GetTypedTableSchema supplies the XML schema used to serialize a table, and adds the dataset
' schema to the caller's schema set unless a byte-identical copy is already there.
Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Wraps an existing untyped table. Name, prefix and minimum capacity are always
            ' copied. Case sensitivity, locale and namespace are copied only when they differ from
            ' the owning dataset's values, so a setting that merely follows the dataset keeps
            ' following it. table.DataSet is dereferenced in each comparison, so the source table
            ' must belong to a dataset.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names: a table using "fr-FR" inside a dataset
            ' using "en-US" gets its own Locale, while matching names leave the inherited one.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, but
            ' InitClass does not run on this path. InitVars is therefore required to point the
            ' cached column fields at the restored columns; without it every Column property would
            ' return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
            Get
                ' Each Column property returns the field that InitClass or InitVars last set, so
                ' it reflects this table instance's own DataColumn object.
                Return Me.columnqRptType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows marked Deleted until changes are accepted, so
                ' Count can exceed the number of rows whose values can be read.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row in this table the
                ' typed row class. An index outside 0 to Count minus 1 is rejected by the base
                ' Rows collection.
                Return CType(Me.Rows(index),paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            ' The base collection rejects a row that already belongs to a table, and a row created
            ' by a different table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal qRptType As String, ByVal Description As String, ByVal TableName As String) As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            ' Builds the row detached and fills all values before adding it. This order matters
            ' because qRptType and Description are ReadOnly, which blocks changes only once a row
            ' is in the table; setting the values after Rows.Add would fail.
            Dim rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow = CType(Me.NewRow,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            ' Values are placed in the order the columns were added in InitClass: qRptType,
            ' Description, TableName. MaxLength is enforced on assignment, so a 60-character
            ' qRptType exceeds the limit of 50 and throws before the row is added.
            Dim columnValuesArray() As Object = New Object() {qRptType, Description, TableName}
            rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            Return rowpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance obtained through
            ' CreateInstance. InitVars then rebinds the clone's cached fields by name so that its
            ' Column properties return the clone's own columns.
            Dim cln As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable = CType(MyBase.Clone,paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table of the same class, for
            ' example inside Clone, so that copies stay typed.
            Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up columns by name. If a column with that name is absent, the string indexer
            ' returns Nothing, so the matching Column property yields Nothing rather than throwing
            ' here.
            Me.columnqRptType = MyBase.Columns("qRptType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTableName = MyBase.Columns("TableName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is a string column mapped as an XML element. The order of the Add calls
            ' fixes the positional order that ItemArray uses in the value-taking Add overload.
            Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            ' qRptType and Description become unchangeable once a row is in the table, while
            ' TableName stays editable. The string lengths are capped at 50, 500 and 100
            ' characters respectively.
            Me.columnqRptType.ReadOnly = true
            Me.columnqRptType.MaxLength = 50
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 500
            Me.columnTableName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpaaDORDAVIORptTypeSelectByAssociateByRptTypeRow() As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            ' Returns a detached row carrying the column defaults. It is not counted in Rows or
            ' seen by the row events until it is passed to the Add method.
            Return CType(Me.NewRow,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, including rows produced while loading or merging data,
            ' is the typed row class; the casts in Item and in the event overrides depend on this.
            Return New paaDORDAVIORptTypeSelectByAssociateByRptTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the same row class that NewRowFromBuilder creates, so the base table's
            ' notion of its row type matches the rows it actually holds.
            Return GetType(paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base listeners receive RowChanged before the typed event fires. The typed event-args
            ' object is built only when at least one typed handler is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanged(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The Changing notification comes before the change is committed, so typed handlers
            ' see the row's current values alongside e.Action. An exception thrown by a handler
            ' propagates out of the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChanging(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After deletion the row's current values are no longer readable. Typed handlers of
            ' the Deleted event can only read the row through its Original version, or check its
            ' state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleted(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so handlers can still read its
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent paaDORDAVIORptTypeSelectByAssociateByRptTypeRowDeleting(Me, New paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent(CType(e.Row,paaDORDAVIORptTypeSelectByAssociateByRptTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepaaDORDAVIORptTypeSelectByAssociateByRptTypeRow(ByVal row As paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            ' Remove takes the row out of the collection entirely rather than marking it Deleted.
            ' No delete is recorded for it, so a later adapter update sends no deletion for this
            ' row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table as a sequence of any XSD-namespace elements followed by a
            ' diffgram element, plus two fixed attributes that name the dataset namespace and this
            ' table's type name. A new dataset instance supplies the namespace and the schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so zero or more schema elements
            ' may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is required after
            ' the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Avoids adding the dataset schema twice. The schema is serialized into s1, and each
            ' schema already registered under the same target namespace is serialized into s2 and
            ' compared with it.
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
                        ' Truncates s2 so that each candidate is written from an empty stream and
                        ' the length comparison covers only that candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together until a byte differs or s1 is
                            ' exhausted. With equal lengths, reaching the end means identical
                            ' bytes. For example, two 2048-byte streams that differ at index 100
                            ' stop with Position 101, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already present, so the function returns
                                ' without calling xs.Add.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched byte for byte.
            ' A different schema sharing the target namespace does not prevent this Add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
        
        ''' <summary>
        ''' Each field caches the DataColumn of the same name and is returned by the matching Column
        ''' property. Until it is assigned, that property returns Nothing.
        ''' </summary>
        Private columnvaRptName As Global.System.Data.DataColumn
        
        Private columnqRptType As Global.System.Data.DataColumn
        
        Private columnvaRptTitle As Global.System.Data.DataColumn
        
        Private columnnvTableName As Global.System.Data.DataColumn
        
        Private columnnvProcedure As Global.System.Data.DataColumn
        
        Private columnnvDisplay As Global.System.Data.DataColumn
        
        Private columnnvLink As Global.System.Data.DataColumn
        
        Private columnnvParam As Global.System.Data.DataColumn
        
        Private columnnvOperator As Global.System.Data.DataColumn
        
        Private columnnvVal As Global.System.Data.DataColumn
        
        Private columnFile As Global.System.Data.DataColumn
        
        Private columnEditorList As Global.System.Data.DataColumn
        
        Private columnViewerList As Global.System.Data.DataColumn
        
        Private columnUDParamList As Global.System.Data.DataColumn
        
        Private columnUDParamControl As Global.System.Data.DataColumn
        
        Private columnUDParamDefVal As Global.System.Data.DataColumn
        
        Private columnUDParamTag As Global.System.Data.DataColumn
        
        Private columndtCreateOn As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columndtLastModified As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before the columns are built. BeginInit and EndInit bracket
            ' InitClass so the table completes its initialization once, after all columns exist.
            Me.TableName = "aaDORDAVIORptWizardTemplateSave"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Works like the first table's copy constructor: case sensitivity, locale and
            ' namespace are taken from the source only where they differ from its dataset, and the
            ' source must belong to a dataset.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Restores the serialized columns and rows. InitVars then rebinds the cached column
            ' fields, which would otherwise stay Nothing on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaRptNameColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column field directly, with no lookup by name at call time.
                Return Me.columnvaRptName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaRptTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaRptTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvProcedureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvProcedure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvParamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvParam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnvOperator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nvValColumn() As Global.System.Data.DataColumn
            Get
                ' Like the other accessors, this returns whatever the column field currently
                ' holds, so it follows this instance's Columns collection only after the fields
                ' have been bound.
                Return Me.columnnvVal
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
