' Defines part of a typed ADO.NET DataSet, dsCALSAVOGeneral, with two strongly typed tables: one
' of dated string records keyed by an auto-numbered integer ID, and one keyed by a string ID that
' the caller supplies. Each table builds its columns and constraints in InitClass when it is
' constructed. InitVars rebinds the private column fields by name whenever the columns come from
' elsewhere, such as after cloning or deserialization. The typed Add, Find, NewRow and Remove
' members wrap the base row collection, and they rely on NewRowFromBuilder so that the base NewRow
' returns typed rows. Row events reach the base handlers first and the typed events second, and
' GetTypedTableSchema supplies the table's XML schema while registering the data set schema in the
' caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOGeneralStaticHstDataTable
        Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticHstRow)
        
        ''' <summary>
        ''' Fills a new typed row from the arguments and adds it. The leading Nothing sits in the ID
        ''' slot, so the auto-increment column supplies the key: with seed -1 and step -1, the first
        ''' row added gets ID -1 and the next gets -2. The other seven values must follow the column
        ''' order that InitClass builds. A Nothing string, or a string longer than its MaxLength,
        ''' makes the add throw, and the row does not join the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOGeneralStaticHstRow(ByVal EffectiveDate As Date, ByVal IDCode As String, ByVal TableName As String, ByVal FieldName As String, ByVal Value As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOGeneralStaticHstRow
            ' The row is created detached and joins the table only at Rows.Add below, which is
            ' where the unique ID and the non-null rules are enforced.
            Dim rowaaDORDAVIOGeneralStaticHstRow As aaDORDAVIOGeneralStaticHstRow = CType(Me.NewRow,aaDORDAVIOGeneralStaticHstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EffectiveDate, IDCode, TableName, FieldName, Value, KeyInDate, KeyInBy}
            rowaaDORDAVIOGeneralStaticHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOGeneralStaticHstRow)
            Return rowaaDORDAVIOGeneralStaticHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As aaDORDAVIOGeneralStaticHstRow
            ' Rows.Find searches the primary key set by Constraint1 in InitClass and returns
            ' Nothing when no row has that ID. The key is passed as a one-element array because
            ' the key has a single column.
            Return CType(Me.Rows.Find(New Object() {ID}),aaDORDAVIOGeneralStaticHstRow)
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies the schema but not the
        ''' rows. Its columns may replace the ones the new instance built, so InitVars points the
        ''' private column fields at the clone's own columns; without it, the typed column
        ''' properties could refer to another table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaDORDAVIOGeneralStaticHstDataTable = CType(MyBase.Clone,aaDORDAVIOGeneralStaticHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returns an empty instance of this class, so that base operations that make a table
            ' of the same kind, such as Clone, produce the typed table rather than a plain
            ' DataTable.
            Return New aaDORDAVIOGeneralStaticHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each existing column by name instead of creating it, so it works on columns
        ''' built by another path. A missing name leaves its field Nothing. It must run after any
        ''' path that supplies columns without calling InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
            Me.columnIDCode = MyBase.Columns("IDCode")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the eight columns in the order ID, EffectiveDate, IDCode, TableName,
            ' FieldName, Value, KeyInDate, KeyInBy. The value array in
            ' AddaaDORDAVIOGeneralStaticHstRow depends on this order, so reordering or inserting a
            ' column here means changing that array too.
            Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDate)
            Me.columnIDCode = New DataColumn("IDCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCode)
            Me.columnTableName = New DataColumn("TableName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFieldName = New DataColumn("FieldName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnValue = New DataColumn("Value", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The third argument marks Constraint1 as the primary key, which is what FindByID
            ' searches; without a primary key, Rows.Find would throw.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
            ' ID numbers itself downward from -1, so rows added in this table get -1, -2, -3 and
            ' so on. ReadOnly stops the value from changing once the row is in the table, and
            ' Unique restates the constraint above.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' Every column is required. String lengths are checked on assignment: IDCode,
            ' TableName, FieldName and KeyInBy take up to 50 characters and Value takes up to 250,
            ' so a 251-character Value throws rather than being cut short.
            Me.columnEffectiveDate.AllowDBNull = false
            Me.columnIDCode.AllowDBNull = false
            Me.columnIDCode.MaxLength = 50
            Me.columnTableName.AllowDBNull = false
            Me.columnTableName.MaxLength = 50
            Me.columnFieldName.AllowDBNull = false
            Me.columnFieldName.MaxLength = 50
            Me.columnValue.AllowDBNull = false
            Me.columnValue.MaxLength = 250
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOGeneralStaticHstRow() As aaDORDAVIOGeneralStaticHstRow
            ' The cast is valid because NewRowFromBuilder below makes the base NewRow build this
            ' typed row. The row stays detached until it is passed to Rows.Add.
            Return CType(Me.NewRow,aaDORDAVIOGeneralStaticHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this with the builder it prepares. Both the cast in
            ' NewaaDORDAVIOGeneralStaticHstRow and the one in the typed Add depend on the row
            ' being created here.
            Return New aaDORDAVIOGeneralStaticHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so base members that need the row
            ' type get the typed row class.
            Return GetType(aaDORDAVIOGeneralStaticHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers hear of the change
            ' before typed subscribers do. The typed event is raised only when a handler is
            ' attached, and its argument carries the row cast to the typed class together with the
            ' action.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOGeneralStaticHstRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOGeneralStaticHstRowChanged(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged. Because the base raises RowChanging before the change is
            ' committed, an exception thrown from a typed handler here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOGeneralStaticHstRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOGeneralStaticHstRowChanging(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the base RowDeleted event, when the row passed on is already in its
            ' deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOGeneralStaticHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOGeneralStaticHstRowDeleted(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised after the base RowDeleting event, while the row has not yet been marked
            ' deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOGeneralStaticHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOGeneralStaticHstRowDeleting(Me, New aaDORDAVIOGeneralStaticHstRowChangeEvent(CType(e.Row,aaDORDAVIOGeneralStaticHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOGeneralStaticHstRow(ByVal row As aaDORDAVIOGeneralStaticHstRow)
            ' Rows.Remove takes the row out of the collection at once instead of leaving it marked
            ' Deleted, so no pending deletion remains for change tracking. A row that does not
            ' belong to this table causes an exception.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for the table. The type allows zero or more elements from
            ' the XML Schema namespace, followed by at least one diffgram element, and fixes two
            ' attributes that name the data set namespace and this table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded count. Lax processing validates content
            ' only where a schema for it is known.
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
            ' The fixed namespace is read from a new dsCALSAVOGeneral, so it always matches the data
            ' set's own namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOGeneralStaticHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Serializes the data set schema and compares it with each schema already registered
            ' under the same target namespace. Lengths are compared first, and then bytes are
            ' compared until the first difference or until the end of s1. Reaching the end counts
            ' as a match, and in that case the type is returned without adding anything.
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
                        ' s2 is reused for every candidate, so it is emptied before the next
                        ' schema is written into it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty body is intended, because the condition itself reads one
                            ' byte from each stream on every pass.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early on a
                    ' match or leaves the loop normally.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no registered schema matched,
            ' so the data set schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOEnquiryCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOEnquiryCalsavoRow)
        
        ''' <summary>
        ''' The six column fields are assigned by InitClass for a new table and by InitVars when the
        ''' columns come from elsewhere. The typed column properties return them.
        ''' </summary>
        Private columnqEnquiryID As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnSource As DataColumn
        
        Private columnSourceType As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and the constraint are set
            ' up as a single initialization.
            MyBase.New
            Me.TableName = "aaDORDAVIOEnquiryCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table but builds no columns, so the
            ' column fields stay Nothing until InitVars runs. The source table must belong to a
            ' data set, because its DataSet is read.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the data
            ' set's own values, so otherwise this table keeps following its data set. Locales are
            ' compared by their culture name.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEnquiryIDColumn() As DataColumn
            Get
                Return Me.columnqEnquiryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceTypeColumn() As DataColumn
            Get
                Return Me.columnSourceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOEnquiryCalsavoRow
            Get
                ' Indexes the row collection by position, so an index outside 0 to Count minus 1
                ' throws.
                Return CType(Me.Rows(index),aaDORDAVIOEnquiryCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEnquiryCalsavoRowChanging As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEnquiryCalsavoRowChanged As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEnquiryCalsavoRowDeleting As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOEnquiryCalsavoRowDeleted As aaDORDAVIOEnquiryCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOEnquiryCalsavoRow(ByVal row As aaDORDAVIOEnquiryCalsavoRow)
            ' Adds a row built by the caller, which must be a detached row created by this table.
            ' It is checked against the constraints at this point.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' No column in this table is auto-numbered, so all six values, the key included, come from
        ''' the caller in column order. A qEnquiryID that is already present, a Nothing string, or a
        ''' Description longer than 500 characters makes the add throw and leaves the table
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOEnquiryCalsavoRow(ByVal qEnquiryID As String, ByVal Description As String, ByVal Source As String, ByVal SourceType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOEnquiryCalsavoRow
            Dim rowaaDORDAVIOEnquiryCalsavoRow As aaDORDAVIOEnquiryCalsavoRow = CType(Me.NewRow,aaDORDAVIOEnquiryCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qEnquiryID, Description, Source, SourceType, KeyInDate, KeyInBy}
            rowaaDORDAVIOEnquiryCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOEnquiryCalsavoRow)
            Return rowaaDORDAVIOEnquiryCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEnquiryID(ByVal qEnquiryID As String) As aaDORDAVIOEnquiryCalsavoRow
            ' Searches the primary key from Constraint1 and returns Nothing when the key is
            ' absent. String matching follows the table's CaseSensitive setting, so while it is
            ' off, "ab" and "AB" find the same row.
            Return CType(Me.Rows.Find(New Object() {qEnquiryID}),aaDORDAVIOEnquiryCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in the other table, InitVars rebinds the column fields to the columns of the copy
            ' returned by the base Clone.
            Dim cln As aaDORDAVIOEnquiryCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOEnquiryCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations such as Clone create this typed table rather than a plain
            ' DataTable.
            Return New aaDORDAVIOEnquiryCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field by column name, and a missing column leaves its field Nothing.
            Me.columnqEnquiryID = MyBase.Columns("qEnquiryID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnSourceType = MyBase.Columns("SourceType")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column order here sets the positions used by the value array in
            ' AddaaDORDAVIOEnquiryCalsavoRow.
            Me.columnqEnquiryID = New DataColumn("qEnquiryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEnquiryID)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSource = New DataColumn("Source", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnSourceType = New DataColumn("SourceType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceType)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' qEnquiryID is the single-column primary key, so it must be unique and non-null.
            ' Because it is a string, two keys that differ only in letter case collide while
            ' CaseSensitive is off.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEnquiryID}, true))
            Me.columnqEnquiryID.AllowDBNull = false
            Me.columnqEnquiryID.Unique = true
            Me.columnqEnquiryID.MaxLength = 50
            ' Every column is required. Description takes up to 500 characters, SourceType up to
            ' 25 and the other strings up to 50, and longer values throw on assignment.
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnSource.AllowDBNull = false
            Me.columnSource.MaxLength = 50
            Me.columnSourceType.AllowDBNull = false
            Me.columnSourceType.MaxLength = 25
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
    End Class
    
End Class
End Namespace
