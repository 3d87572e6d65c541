' Defines two typed in-memory tables, asset classes and financial institutions, each with a string
' key column, a description, an entry date and an entry user. Each table's InitClass creates the
' columns and makes the key the primary key; InitVars re-reads the cached column fields by name
' after a clone or deserialization. Typed rows come from NewRowFromBuilder, which NewRow calls, so
' the casts in the add and find helpers succeed. The OnRow overrides call the base DataTable
' events first and then raise typed events carrying the typed row. GetTypedTableSchema builds the
' XML schema type used when the table is serialized, and adds the dataset schema to the caller's
' set unless an equal one is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOAssetClassCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOAssetClassCalsavoRow)
        
        ''' <summary>
        ''' Column order here fixes the ordinal positions that ItemArray assignments depend on:
        ''' qAssetClass 0, AssetClassDesc 1, KeyInDate 2, KeyInBy 3. Reordering these calls would
        ''' shift every positional value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnAssetClassDesc = New DataColumn("AssetClassDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetClassDesc)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True argument makes this constraint the table's primary key, which
            ' Rows.Find needs. The Unique and AllowDBNull settings below restate what a primary
            ' key already enforces.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqAssetClass}, true))
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.Unique = true
            ' Assigning a string longer than MaxLength raises an ArgumentException. For example,
            ' an 11-character code such as "ABCDEFGHIJK" is rejected here, while 10 characters is
            ' accepted.
            Me.columnqAssetClass.MaxLength = 10
            Me.columnAssetClassDesc.AllowDBNull = false
            Me.columnAssetClassDesc.MaxLength = 50
            ' In this table both KeyInDate and KeyInBy are required. The financial institution
            ' table below leaves them nullable.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOAssetClassCalsavoRow() As aaDORDAVIOAssetClassCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so this cast always gets a typed row. The row
            ' is detached until it is added to Rows.
            Return CType(Me.NewRow,aaDORDAVIOAssetClassCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable.NewRow calls this factory internally. Returning the typed row here is what
            ' lets every cast to the typed row in this class succeed.
            Return New aaDORDAVIOAssetClassCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so row arrays it builds internally
            ' have the typed element type.
            Return GetType(aaDORDAVIOAssetClassCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so plain DataTable.RowChanged handlers fire before the
            ' typed event. The null test on the event's backing field skips building the event
            ' argument when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOAssetClassCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAssetClassCalsavoRowChanged(Me, New aaDORDAVIOAssetClassCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAssetClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so an exception thrown by a handler
            ' here cancels the edit.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOAssetClassCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOAssetClassCalsavoRowChanging(Me, New aaDORDAVIOAssetClassCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAssetClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOAssetClassCalsavoRowDeletedEvent) Is Nothing) Then
                ' By the time Deleted fires, the row is in the Deleted state. Reading its fields
                ' without DataRowVersion.Original throws DeletedRowInaccessibleException.
                RaiseEvent aaDORDAVIOAssetClassCalsavoRowDeleted(Me, New aaDORDAVIOAssetClassCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAssetClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOAssetClassCalsavoRowDeletingEvent) Is Nothing) Then
                ' Deleting fires while the row's current values can still be read.
                RaiseEvent aaDORDAVIOAssetClassCalsavoRowDeleting(Me, New aaDORDAVIOAssetClassCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOAssetClassCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOAssetClassCalsavoRow(ByVal row As aaDORDAVIOAssetClassCalsavoRow)
            ' Rows.Remove detaches the row at once rather than marking it Deleted. A data adapter
            ' update will therefore see no delete for it; row.Delete is the call that keeps a
            ' pending delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' XmlSerializer calls this through XmlSchemaProviderAttribute. It returns a complex
            ' type made of wildcard elements plus two fixed attributes, and it registers the
            ' dataset's own schema in xs as a side effect.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This dataset instance is created only to read its Namespace and serializable schema.
            ' It holds no data.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero to unbounded XSD schema elements, with lax
            ' validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one diffgram element. MaxOccurs keeps its default of 1,
            ' so the table's data travels as exactly one diffgram.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' These two fixed attributes record the dataset namespace and the table class name
            ' that a reader of the schema expects.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOAssetClassCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adding a second schema with the same target namespace can clash in the set. To avoid
            ' that, the existing schemas in that namespace are compared byte for byte with this
            ' one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema, so it is truncated before each
                        ' write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length rules out a match without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams in step. It stops at the end of s1 or
                            ' at the first pair of bytes that differ, and reaching the end of s1
                            ' is taken as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged, because an equal schema is
                                ' already registered.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early return as well as on exceptions, so both
                    ' memory streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent from xs or when no existing schema
            ' matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFinancialInstCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOFinancialInstCalsavoRow)
        
        ''' <summary>
        ''' These cached column references are set by InitClass on normal construction and by
        ''' InitVars after a clone or deserialization. The column properties below return them.
        ''' </summary>
        Private columnqFinancialInst As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and constraint are added as
            ' one initialization.
            MyBase.New
            Me.TableName = "aaDORDAVIOFinancialInstCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor copies table-level settings but creates no columns. The column
            ' fields stay Nothing until InitVars runs.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the source table differs from its dataset, so matching
            ' settings keep inheriting from the dataset. For example, a table set to case
            ' sensitive inside a case-insensitive dataset has True copied. A source table with no
            ' DataSet makes table.DataSet Nothing here and the comparison throws.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two cultures that are both "en-US" count as
            ' equal and nothing is copied.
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
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFinancialInstColumn() As DataColumn
            Get
                Return Me.columnqFinancialInst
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
                ' Rows.Count includes rows that are marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinancialInstCalsavoRow
            Get
                ' An index outside 0 to Count-1 raises an exception from Rows. The cast always
                ' holds because NewRowFromBuilder produces every row.
                Return CType(Me.Rows(index),aaDORDAVIOFinancialInstCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinancialInstCalsavoRowChanging As aaDORDAVIOFinancialInstCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinancialInstCalsavoRowChanged As aaDORDAVIOFinancialInstCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinancialInstCalsavoRowDeleting As aaDORDAVIOFinancialInstCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinancialInstCalsavoRowDeleted As aaDORDAVIOFinancialInstCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFinancialInstCalsavoRow(ByVal row As aaDORDAVIOFinancialInstCalsavoRow)
            ' Adding a row that already belongs to a table raises ArgumentException. Adding a row
            ' whose qFinancialInst is already present raises ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFinancialInstCalsavoRow(ByVal qFinancialInst As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinancialInstCalsavoRow
            Dim rowaaDORDAVIOFinancialInstCalsavoRow As aaDORDAVIOFinancialInstCalsavoRow = CType(Me.NewRow,aaDORDAVIOFinancialInstCalsavoRow)
            ' Values are matched to columns by position, so this order must follow InitClass. For
            ' example, ("ABC", "Desc", someDate, "user") fills qFinancialInst, Description,
            ' KeyInDate, KeyInBy.
            Dim columnValuesArray() As Object = New Object() {qFinancialInst, Description, KeyInDate, KeyInBy}
            rowaaDORDAVIOFinancialInstCalsavoRow.ItemArray = columnValuesArray
            ' Constraints and MaxLength are checked during Add or the ItemArray assignment above.
            ' A duplicate key fails, and the row stays out of the table.
            Me.Rows.Add(rowaaDORDAVIOFinancialInstCalsavoRow)
            Return rowaaDORDAVIOFinancialInstCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFinancialInst(ByVal qFinancialInst As String) As aaDORDAVIOFinancialInstCalsavoRow
            ' Find searches on the primary key set up by the constraint in InitClass, and returns
            ' Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {qFinancialInst}),aaDORDAVIOFinancialInstCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance, which is why this cast holds.
            ' The copy's columns exist, but its cached fields are empty until InitVars runs.
            Dim cln As aaDORDAVIOFinancialInstCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinancialInstCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaDORDAVIOFinancialInstCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A column missing from the collection leaves its field
            ' Nothing, and the matching Column property then returns Nothing.
            Me.columnqFinancialInst = MyBase.Columns("qFinancialInst")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFinancialInst = New DataColumn("qFinancialInst", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFinancialInst)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' True makes qFinancialInst the primary key, which FindByqFinancialInst relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFinancialInst}, true))
            Me.columnqFinancialInst.AllowDBNull = false
            Me.columnqFinancialInst.Unique = true
            ' Keys are limited to 3 characters, so "ABCD" is rejected when assigned.
            Me.columnqFinancialInst.MaxLength = 3
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            ' Neither KeyInDate nor KeyInBy sets AllowDBNull to False here. Both can stay DBNull,
            ' unlike in the asset class table.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFinancialInstCalsavoRow() As aaDORDAVIOFinancialInstCalsavoRow
            ' The row is detached. It belongs to no collection until it is added through
            ' AddaaDORDAVIOFinancialInstCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOFinancialInstCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This is the factory DataTable.NewRow calls, so every row in this table is a typed
            ' row.
            Return New aaDORDAVIOFinancialInstCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table for the arrays it creates.
            Return GetType(aaDORDAVIOFinancialInstCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base RowChanged runs first, then the typed event. The typed event is raised only
            ' when it has at least one handler.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFinancialInstCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinancialInstCalsavoRowChanged(Me, New aaDORDAVIOFinancialInstCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinancialInstCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the edit is committed, so throwing from a handler rejects the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFinancialInstCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinancialInstCalsavoRowChanging(Me, New aaDORDAVIOFinancialInstCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinancialInstCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFinancialInstCalsavoRowDeletedEvent) Is Nothing) Then
                ' The row passed to Deleted handlers is already in the Deleted state. Only its
                ' Original version can be read.
                RaiseEvent aaDORDAVIOFinancialInstCalsavoRowDeleted(Me, New aaDORDAVIOFinancialInstCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinancialInstCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFinancialInstCalsavoRowDeletingEvent) Is Nothing) Then
                ' Deleting fires while the row's current values are still readable.
                RaiseEvent aaDORDAVIOFinancialInstCalsavoRowDeleting(Me, New aaDORDAVIOFinancialInstCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinancialInstCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFinancialInstCalsavoRow(ByVal row As aaDORDAVIOFinancialInstCalsavoRow)
            ' Remove detaches the row outright instead of leaving a pending delete. Use row.Delete
            ' when the delete must reach the database through an adapter.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
