' Two strongly typed DataTables are nested inside the dsClReportWizard DataSet, each wrapping base
' DataTable operations so callers work with typed rows and columns. The first table keys rows on
' qRptAttribute, the primary key that FindByqRptAttribute looks up, and holds a description with
' KeyInDate and KeyInBy values. The second holds four string columns and is built by constructors
' that name the table and then set up its schema. In both tables, base NewRow calls
' NewRowFromBuilder, which makes every row a typed row, so the casts in the Add and New methods
' succeed. Cached column fields are rebound by InitVars whenever the base class produces a new
' column set, such as after Clone or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    
    Partial Public Class dsClReportWizard
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIORptAttributeTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptAttributeTypeCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base class has handled the deletion, so the row
            ''' is already in the Deleted state and reading its current values throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeTypeCalsavoRowDeleted As aaDORDAVIORptAttributeTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewaaDORDAVIORptAttributeTypeCalsavoRow on this same table.
            ''' A row that belongs to another table is rejected, and a row whose qRptAttribute
            ''' already exists fails Constraint1 with a ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptAttributeTypeCalsavoRow(ByVal row As aaDORDAVIORptAttributeTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills it and attaches it in one call. The new row is returned, so
            ''' callers can keep a reference without calling FindByqRptAttribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptAttributeTypeCalsavoRow(ByVal qRptAttribute As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIORptAttributeTypeCalsavoRow
                ' The cast holds because NewRow is routed through NewRowFromBuilder, which builds
                ' the typed row.
                Dim rowaaDORDAVIORptAttributeTypeCalsavoRow As aaDORDAVIORptAttributeTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIORptAttributeTypeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRptAttribute, Description, KeyInDate, KeyInBy}
                ' Setting ItemArray converts and checks each value against its column, so a string
                ' longer than MaxLength is rejected here before the row is added.
                rowaaDORDAVIORptAttributeTypeCalsavoRow.ItemArray = columnValuesArray
                ' Adding is the point where the non-null rules and the primary key are enforced.
                ' Calling this twice with qRptAttribute "A" throws on the second call and leaves
                ' only the first row in the table.
                Me.Rows.Add(rowaaDORDAVIORptAttributeTypeCalsavoRow)
                Return rowaaDORDAVIORptAttributeTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptAttribute(ByVal qRptAttribute As String) As aaDORDAVIORptAttributeTypeCalsavoRow
                ' Rows.Find searches the primary key set up by Constraint1. It returns Nothing
                ' when no row matches, and casting Nothing gives Nothing. Matching follows the
                ' table's CaseSensitive setting, so with the default of False, "abc" finds a row
                ' stored as "ABC".
                Return CType(Me.Rows.Find(New Object() {qRptAttribute}),aaDORDAVIORptAttributeTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema, but
                ' not the rows. The clone's typed column fields must then be rebound to its own
                ' columns.
                Dim cln As aaDORDAVIORptAttributeTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIORptAttributeTypeCalsavoDataTable)
                ' Without this step, the clone's column fields would not refer to the columns the
                ' clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Makes base operations that produce a new table, such as Clone, return this typed
                ' class instead of a plain DataTable.
                Return New aaDORDAVIORptAttributeTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name. If a column with that name is absent, the lookup
                ' returns Nothing and the field becomes Nothing.
                Me.columnqRptAttribute = MyBase.Columns("qRptAttribute")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order that AddaaDORDAVIORptAttributeTypeCalsavoRow lists
                ' its values in the ItemArray. Reordering them here without matching that array
                ' would put values in the wrong columns.
                Me.columnqRptAttribute = New Global.System.Data.DataColumn("qRptAttribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptAttribute)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this constraint the table's primary key on qRptAttribute,
                ' which is what Rows.Find in FindByqRptAttribute depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptAttribute}, true))
                ' All four columns reject DBNull, so a row added while any of them is unset fails
                ' with a NoNullAllowedException.
                Me.columnqRptAttribute.AllowDBNull = false
                Me.columnqRptAttribute.Unique = true
                ' Key values are capped at 50 characters, Description at 500 and KeyInBy at 50.
                ' Longer strings are rejected when they are assigned.
                Me.columnqRptAttribute.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptAttributeTypeCalsavoRow() As aaDORDAVIORptAttributeTypeCalsavoRow
                ' Returns a detached row that already has this table's schema. It joins the table
                ' only after the caller fills it and passes it to
                ' AddaaDORDAVIORptAttributeTypeCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIORptAttributeTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every new row, which is why every row in this
                ' table can be cast to aaDORDAVIORptAttributeTypeCalsavoRow.
                Return New aaDORDAVIORptAttributeTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays, for
                ' example for Select results.
                Return GetType(aaDORDAVIORptAttributeTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the plain RowChanged event run before
                ' the typed event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIORptAttributeTypeCalsavoRowChanged(Me, New aaDORDAVIORptAttributeTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change is committed. An exception thrown by either the base
                ' handlers or a typed handler propagates out and stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIORptAttributeTypeCalsavoRowChanging(Me, New aaDORDAVIORptAttributeTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the deletion has been applied, so typed handlers get a row whose
                ' current values can no longer be read.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIORptAttributeTypeCalsavoRowDeleted(Me, New aaDORDAVIORptAttributeTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked Deleted, so handlers can still read its values
                ' here.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIORptAttributeTypeCalsavoRowDeleting(Me, New aaDORDAVIORptAttributeTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORptAttributeTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptAttributeTypeCalsavoRow(ByVal row As aaDORDAVIORptAttributeTypeCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change right away. The row leaves
                ' the table completely, and no deleted entry remains for change tracking to
                ' report.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its schema. No rows
                ' are involved.
                Dim ds As dsClReportWizard = New dsClReportWizard()
                ' Allows any number of elements from the XSD namespace, including none, so an
                ' inline schema may appear. Lax processing validates them only when a definition
                ' is available.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs of 1 requires a single element from the diffgram namespace, which
                ' carries the row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which DataSet namespace
                ' and table class this type belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptAttributeTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' written out and compared byte for byte with this DataSet's serialized schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written to s1 once, and each candidate schema is
                        ' rewritten into s2 after s2 is truncated to zero length.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length settles the case without reading any bytes.
                            ' For example, 1200 bytes against 1180 bytes moves straight on to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per comparison, and the loop stops
                                ' at the end of s1 or at the first comparison that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken to mean the schemas are equal.
                                ' The type is returned without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try block, including the early Return, so
                        ' both memory streams are closed in each case.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no candidate counted as
                ' equal. In either case the DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIORptWizardTemplateSaveGetListDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptWizardTemplateSaveGetListRow)
            
            ''' <summary>
            ''' These column fields are bound by InitVars and read through the Column properties
            ''' below. Each one stays Nothing until a matching column is bound.
            ''' </summary>
            Private columnvaRptName As Global.System.Data.DataColumn
            
            Private columnvaRptTitle As Global.System.Data.DataColumn
            
            Private columnqRptType As Global.System.Data.DataColumn
            
            Private columnvaDesc As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIORptWizardTemplateSaveGetList"
                ' The schema setup runs between BeginInit and EndInit, so the table is treated as
                ' initializing until all of its columns are defined.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value. Otherwise the new table keeps inheriting them, so a source
                ' with Locale "fr-FR" inside an "en-US" DataSet passes "fr-FR" on.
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
                ' The base constructor restores the schema from the serialized data, and InitVars
                ' then rebinds the typed column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaRptNameColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column object, which is only as current as the last
                    ' InitVars call or table setup.
                    Return Me.columnvaRptName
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
            Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count. The Browsable(false) attribute keeps it out of designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIORptWizardTemplateSaveGetListRow
                Get
                    ' Indexes Rows directly, so an index outside 0 to Count - 1 throws
                    ' IndexOutOfRangeException, and the row is cast to the typed row class.
                    Return CType(Me.Rows(index),paaDORDAVIORptWizardTemplateSaveGetListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of these four events passes the typed row and the DataRowAction to its
            ''' subscribers.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptWizardTemplateSaveGetListRowChanging As paaDORDAVIORptWizardTemplateSaveGetListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptWizardTemplateSaveGetListRowChanged As paaDORDAVIORptWizardTemplateSaveGetListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptWizardTemplateSaveGetListRowDeleting As paaDORDAVIORptWizardTemplateSaveGetListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIORptWizardTemplateSaveGetListRowDeleted As paaDORDAVIORptWizardTemplateSaveGetListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpaaDORDAVIORptWizardTemplateSaveGetListRow(ByVal row As paaDORDAVIORptWizardTemplateSaveGetListRow)
                ' The same rules as the other table's Add apply: the row should be created by this
                ' table and is validated when it is added.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpaaDORDAVIORptWizardTemplateSaveGetListRow(ByVal vaRptName As String, ByVal vaRptTitle As String, ByVal qRptType As String, ByVal vaDesc As String) As paaDORDAVIORptWizardTemplateSaveGetListRow
                Dim rowpaaDORDAVIORptWizardTemplateSaveGetListRow As paaDORDAVIORptWizardTemplateSaveGetListRow = CType(Me.NewRow,paaDORDAVIORptWizardTemplateSaveGetListRow)
                ' The values are listed as vaRptName, vaRptTitle, qRptType, vaDesc. Since
                ' ItemArray assigns by position, this order must match the order of the table's
                ' columns.
                Dim columnValuesArray() As Object = New Object() {vaRptName, vaRptTitle, qRptType, vaDesc}
                rowpaaDORDAVIORptWizardTemplateSaveGetListRow.ItemArray = columnValuesArray
                ' The filled row becomes part of the table here and is returned to the caller.
                Me.Rows.Add(rowpaaDORDAVIORptWizardTemplateSaveGetListRow)
                Return rowpaaDORDAVIORptWizardTemplateSaveGetListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As in the first table, the base Clone copies the schema only, and InitVars
                ' rebinds the clone's column fields afterwards.
                Dim cln As paaDORDAVIORptWizardTemplateSaveGetListDataTable = CType(MyBase.Clone,paaDORDAVIORptWizardTemplateSaveGetListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Makes base operations that create a new table produce this typed class.
                Return New paaDORDAVIORptWizardTemplateSaveGetListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the four columns by name, so a renamed column leaves its field set to
                ' Nothing.
                Me.columnvaRptName = MyBase.Columns("vaRptName")
                Me.columnvaRptTitle = MyBase.Columns("vaRptTitle")
                Me.columnqRptType = MyBase.Columns("qRptType")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
