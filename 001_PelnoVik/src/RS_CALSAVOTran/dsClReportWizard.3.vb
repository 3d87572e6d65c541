' Holds part of the typed dataset dsClReportWizard: the deletion, removal and XML-schema members
' of aaDORDAVIORptAttributeCalsavoDataTable, and the full
' aaDORDAVIORptUserRptProcSettingDataTable. That second table stores one row of string settings
' and a creation date per procedure, keyed by qProcName. New rows come from NewRow through
' NewRowFromBuilder, are filled by position through ItemArray, and join Rows, where the non-null,
' length and unique-key rules are enforced. The column fields are bound by InitClass in normal
' construction and by InitVars after deserialization or Clone, and the typed accessors depend on
' that binding. Row changes reach typed events through the overridden On... methods.
' GetTypedTableSchema supplies the XML schema type and registers the dataset schema in the
' caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    

Partial Public Class dsClReportWizard
    Inherits DataSet
    
    Partial Public Class aaDORDAVIORptAttributeCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIORptAttributeCalsavoRow)
        
        ''' <summary>
        ''' Runs the base handler first, so listeners on the plain RowDeleted event see the deletion
        ''' before the typed event. A row that is only marked Deleted has no current values, so
        ''' handlers must read its Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Testing the handler field first skips building the event argument when nobody has
            ' subscribed. RaiseEvent alone would also do nothing in that case.
            If (Not (Me.aaDORDAVIORptAttributeCalsavoRowDeletedEvent) Is Nothing) Then
                ' The base row is cast to the typed row class, so handlers get typed column access
                ' together with the DataRowAction.
                RaiseEvent aaDORDAVIORptAttributeCalsavoRowDeleted(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion takes effect, so typed handlers can still read the row's
        ''' current values. An exception thrown by a handler propagates to the code that started the
        ''' delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIORptAttributeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptAttributeCalsavoRowDeleting(Me, New aaDORDAVIORptAttributeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIORptAttributeCalsavoRow(ByVal row As aaDORDAVIORptAttributeCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending delete is left for a later data-adapter update. Use the row's
            ' Delete when the removal must reach the database.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table in XML: an optional inline schema,
        ''' then a required diffgram, plus two fixed attributes. XmlSchemaProviderAttribute points
        ''' the XML serializer at a static method like this one to get a table's schema type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance supplies the namespace and the full schema; nothing else
            ' from it is kept.
            Dim ds As dsClReportWizard = New dsClReportWizard()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace, so an
            ' inline schema may precede the data. Lax processing validates them only where a
            ' definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' XML format in which DataSet contents are written together with row states.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two attributes carry the dataset namespace and the table class name as fixed
            ' values.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIORptAttributeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Before adding the dataset schema to xs, the code looks for a schema already
            ' registered under the same target namespace whose written bytes match.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once; each candidate schema is then written into s2 and compared
                    ' against this buffer.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one buffer serve every candidate, so bytes left over
                        ' from a longer previous schema cannot affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out without reading any bytes. For
                        ' example, 4,210 bytes against 4,198 moves straight on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty. The condition itself advances both streams
                            ' by one byte per pass and stops at the first unequal pair or when s1
                            ' is used up.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding anything and leaves xs as it was.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit path, including the
                    ' early Return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds no schema under that target namespace or no candidate matched.
            ' The caller's set is changed in place.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORptUserRptProcSettingDataTable
        Inherits TypedTableBase(Of aaDORDAVIORptUserRptProcSettingRow)
        
        ''' <summary>
        ''' These column references are set by InitClass or InitVars. The typed accessors and
        ''' properties return them without looking the columns up by name.
        ''' </summary>
        Private columnqProcName As DataColumn
        
        Private columnType As DataColumn
        
        Private columnvaExternalLink As DataColumn
        
        Private columnParam As DataColumn
        
        Private columnAutoValue As DataColumn
        
        Private columnTemplatePath As DataColumn
        
        Private columnTemplate As DataColumn
        
        Private columnFileType As DataColumn
        
        Private columnDefValue As DataColumn
        
        Private columnCaptionValue As DataColumn
        
        Private columndtCreateOn As DataColumn
        
        Private columnvaCreateBy As DataColumn
        
        Private columnModifiedBy As DataColumn
        
        ''' <summary>
        ''' In normal construction, InitClass creates and registers all columns and their rules,
        ''' bracketed by BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIORptUserRptProcSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of an existing table but no columns. The existing table
        ''' must belong to a dataset, because its settings are compared with the dataset's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the parent dataset's, so an equal
            ' value stays inherited from the dataset rather than being fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied without
            ' comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the fields to them by name, because InitClass is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each ...Column property returns the field bound by InitClass or InitVars, so it returns
        ''' Nothing if InitVars found no column with that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProcNameColumn() As DataColumn
            Get
                Return Me.columnqProcName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaExternalLinkColumn() As DataColumn
            Get
                Return Me.columnvaExternalLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParamColumn() As DataColumn
            Get
                Return Me.columnParam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutoValueColumn() As DataColumn
            Get
                Return Me.columnAutoValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TemplatePathColumn() As DataColumn
            Get
                Return Me.columnTemplatePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TemplateColumn() As DataColumn
            Get
                Return Me.columnTemplate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileTypeColumn() As DataColumn
            Get
                Return Me.columnFileType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefValueColumn() As DataColumn
            Get
                Return Me.columnDefValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaptionValueColumn() As DataColumn
            Get
                Return Me.columnCaptionValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtCreateOnColumn() As DataColumn
            Get
                Return Me.columndtCreateOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaCreateByColumn() As DataColumn
            Get
                Return Me.columnvaCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModifiedByColumn() As DataColumn
            Get
                Return Me.columnModifiedBy
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this property from designer property grids. The count includes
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
        ''' The index is the position in the row collection, and a value outside 0 to Count-1 throws
        ''' from Rows. The cast holds because NewRowFromBuilder creates every row as the typed
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptUserRptProcSettingRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIORptUserRptProcSettingRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers of these typed events receive the typed row and the DataRowAction. The Changing
        ''' and Deleting pair fire before a change, and the Changed and Deleted pair fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptUserRptProcSettingRowChanging As aaDORDAVIORptUserRptProcSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptUserRptProcSettingRowChanged As aaDORDAVIORptUserRptProcSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptUserRptProcSettingRowDeleting As aaDORDAVIORptUserRptProcSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptUserRptProcSettingRowDeleted As aaDORDAVIORptUserRptProcSettingRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewaaDORDAVIORptUserRptProcSettingRow. Rows.Add applies the
        ''' non-null, length and unique rules and throws if the row breaks any of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIORptUserRptProcSettingRow(ByVal row As aaDORDAVIORptUserRptProcSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are matched to columns by position in InitClass's order: qProcName is position 0,
        ''' dtCreateOn is position 10 and ModifiedBy is position 12. A new column must therefore go
        ''' into both lists at the same place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIORptUserRptProcSettingRow(ByVal qProcName As String, ByVal Type As String, ByVal vaExternalLink As String, ByVal Param As String, ByVal AutoValue As String, ByVal TemplatePath As String, ByVal Template As String, ByVal FileType As String, ByVal DefValue As String, ByVal CaptionValue As String, ByVal dtCreateOn As Date, ByVal vaCreateBy As String, ByVal ModifiedBy As String) As aaDORDAVIORptUserRptProcSettingRow
            Dim rowaaDORDAVIORptUserRptProcSettingRow As aaDORDAVIORptUserRptProcSettingRow = CType(Me.NewRow,aaDORDAVIORptUserRptProcSettingRow)
            Dim columnValuesArray() As Object = New Object() {qProcName, Type, vaExternalLink, Param, AutoValue, TemplatePath, Template, FileType, DefValue, CaptionValue, dtCreateOn, vaCreateBy, ModifiedBy}
            ' All thirteen columns reject null. A two-character Type or a qProcName already in the
            ' table makes the call throw, and no row is returned.
            rowaaDORDAVIORptUserRptProcSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIORptUserRptProcSettingRow)
            Return rowaaDORDAVIORptUserRptProcSettingRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because InitClass makes qProcName the primary key. The one-element array
        ''' matches that single key column, and a name with no row yields Nothing. Whether the match
        ''' ignores case follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqProcName(ByVal qProcName As String) As aaDORDAVIORptUserRptProcSettingRow
            Return CType(Me.Rows.Find(New Object() {qProcName}),aaDORDAVIORptUserRptProcSettingRow)
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema but not the rows into an instance obtained from
        ''' CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaDORDAVIORptUserRptProcSettingDataTable = CType(MyBase.Clone,aaDORDAVIORptUserRptProcSettingDataTable)
            ' Rebinds the fields to the clone's own columns, so the clone's accessors never return
            ' columns that belong to another table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and copy operations call this to get an empty table of the same class, which
        ''' makes the cast in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaDORDAVIORptUserRptProcSettingDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the column fields by name to columns that already exist. It is used after
        ''' deserialization and Clone, where InitClass has not created them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name missing from Columns yields Nothing, and the matching accessor then returns
            ' Nothing.
            Me.columnqProcName = MyBase.Columns("qProcName")
            Me.columnType = MyBase.Columns("Type")
            Me.columnvaExternalLink = MyBase.Columns("vaExternalLink")
            Me.columnParam = MyBase.Columns("Param")
            Me.columnAutoValue = MyBase.Columns("AutoValue")
            Me.columnTemplatePath = MyBase.Columns("TemplatePath")
            Me.columnTemplate = MyBase.Columns("Template")
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnDefValue = MyBase.Columns("DefValue")
            Me.columnCaptionValue = MyBase.Columns("CaptionValue")
            Me.columndtCreateOn = MyBase.Columns("dtCreateOn")
            Me.columnvaCreateBy = MyBase.Columns("vaCreateBy")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: thirteen columns, the key constraint, the non-null rules and the
        ''' length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in XML. The order of the
            ' Columns.Add calls fixes the positions that ItemArray uses.
            Me.columnqProcName = New DataColumn("qProcName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProcName)
            Me.columnType = New DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnvaExternalLink = New DataColumn("vaExternalLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaExternalLink)
            Me.columnParam = New DataColumn("Param", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParam)
            Me.columnAutoValue = New DataColumn("AutoValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoValue)
            Me.columnTemplatePath = New DataColumn("TemplatePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplatePath)
            Me.columnTemplate = New DataColumn("Template", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplate)
            Me.columnFileType = New DataColumn("FileType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnDefValue = New DataColumn("DefValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefValue)
            Me.columnCaptionValue = New DataColumn("CaptionValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionValue)
            Me.columndtCreateOn = New DataColumn("dtCreateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtCreateOn)
            Me.columnvaCreateBy = New DataColumn("vaCreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaCreateBy)
            Me.columnModifiedBy = New DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            ' The final True makes Constraint1 the primary key on qProcName, which FindByqProcName
            ' depends on. Any second row with the same qProcName is rejected.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqProcName}, true))
            Me.columnqProcName.AllowDBNull = false
            Me.columnqProcName.Unique = true
            ' qProcName holds at most 50 characters. Type and Template hold one character,
            ' FileType holds 10, and vaCreateBy and ModifiedBy hold 20 each.
            Me.columnqProcName.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 1
            Me.columnvaExternalLink.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, which leaves these text columns with no practical
            ' length limit.
            Me.columnvaExternalLink.MaxLength = 2147483647
            Me.columnParam.AllowDBNull = false
            Me.columnParam.MaxLength = 2147483647
            Me.columnAutoValue.AllowDBNull = false
            Me.columnAutoValue.MaxLength = 2147483647
            Me.columnTemplatePath.AllowDBNull = false
            Me.columnTemplatePath.MaxLength = 2147483647
            Me.columnTemplate.AllowDBNull = false
            Me.columnTemplate.MaxLength = 1
            Me.columnFileType.AllowDBNull = false
            Me.columnFileType.MaxLength = 10
            Me.columnDefValue.AllowDBNull = false
            Me.columnDefValue.MaxLength = 2147483647
            Me.columnCaptionValue.AllowDBNull = false
            Me.columnCaptionValue.MaxLength = 2147483647
            ' dtCreateOn is a Date column, so it has no length rule, only the non-null rule that
            ' all thirteen columns share.
            Me.columndtCreateOn.AllowDBNull = false
            Me.columnvaCreateBy.AllowDBNull = false
            Me.columnvaCreateBy.MaxLength = 20
            Me.columnModifiedBy.AllowDBNull = false
            Me.columnModifiedBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has the table's columns. The row joins the table only when
        ''' it is added, and all its columns must be filled first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORptUserRptProcSettingRow() As aaDORDAVIORptUserRptProcSettingRow
            Return CType(Me.NewRow,aaDORDAVIORptUserRptProcSettingRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row the table creates is the typed row class and the casts
        ''' in the other methods succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIORptUserRptProcSettingRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class its rows are, matching what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIORptUserRptProcSettingRow)
        End Function
        
        ''' <summary>
        ''' Called after a row is added, changed or committed. The base handler runs first, then the
        ''' typed event with the cast row and its action, for example Add for a row just passed to
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIORptUserRptProcSettingRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptUserRptProcSettingRowChanged(Me, New aaDORDAVIORptUserRptProcSettingRowChangeEvent(CType(e.Row,aaDORDAVIORptUserRptProcSettingRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
