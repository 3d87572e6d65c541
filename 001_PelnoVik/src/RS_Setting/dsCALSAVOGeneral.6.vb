' Defines the typed _Budget table and parts of the _RptWidget and aaDORDAVIOAuditLog tables, all
' nested inside the dsCALSAVOGeneral DataSet. _BudgetDataTable creates nine columns in InitClass
' and makes five string columns a composite primary key. It exposes typed add, find, remove and
' row-event members that cast ordinary DataTable rows to _BudgetRow. The GetTypedTableSchema
' functions build the XML schema type used when a table is serialized, and add the dataset schema
' to the caller's set unless a byte comparison finds it already there. Each constructor runs
' InitClass or InitVars, and these must fill the column fields before any column property is read.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_Setting
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class _RptWidgetDataTable
        Inherits TypedTableBase(Of _RptWidgetRow)
        
        ''' <summary>
        ''' Follows the same steps as _BudgetDataTable.GetTypedTableSchema below; the two differ
        ''' only in the tableTypeName fixed value written into the returned type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace,
            ' unbounded and laxly validated, so an inline schema may precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is where the row data and change state travel.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_RptWidgetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The returned complex type is complete at this point; the remaining steps only decide
            ' whether the dataset schema must also be registered in xs.
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schemaItem As Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schemaItem = CType(schemas.Current,Schema.XmlSchema)
                        s2.SetLength(0)
                        schemaItem.Write(s2)
                        ' Schemas whose serialized lengths differ cannot match, so the byte loop
                        ' runs only for candidates of equal length.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time; the loop body is empty
                            ' because the condition itself does the reading. Reaching the end of
                            ' s1 counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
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
            ' This is reached when xs has no schema for the target namespace or no candidate
            ' passed the byte comparison.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _BudgetDataTable
        Inherits TypedTableBase(Of _BudgetRow)
        
        ''' <summary>
        ''' Column fields cache the DataColumn objects so the typed properties avoid name lookups.
        ''' InitClass fills them for a new table, and InitVars does so after deserialization or
        ''' cloning.
        ''' </summary>
        Private columnqBudgetCode As DataColumn
        
        Private columnYear As DataColumn
        
        Private columnGroupTitle As DataColumn
        
        Private columnCurrency As DataColumn
        
        Private columnqAssetClass As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnValue As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_Budget"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field and is Nothing until InitClass or InitVars
        ''' has set it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBudgetCodeColumn As DataColumn
            Get
                Return Me.columnqBudgetCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YearColumn As DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GroupTitleColumn As DataColumn
            Get
                Return Me.columnGroupTitle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn As DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn As DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueColumn As DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows in the Deleted state until their changes are accepted, so this
        ''' can exceed the number of rows still live.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is zero-based over Rows; an index outside 0 to Count - 1 throws from the Rows
        ''' indexer. The cast succeeds because NewRowFromBuilder makes every row a _BudgetRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _BudgetRow
            Get
                Return CType(Me.Rows(index),_BudgetRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, always after the base
        ''' DataTable event for the same change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _BudgetRowChanging As _BudgetRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _BudgetRowChanged As _BudgetRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _BudgetRowDeleting As _BudgetRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _BudgetRowDeleted As _BudgetRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from New_BudgetRow on this table. Rows.Add enforces the not-null,
        ''' length and primary-key rules set in InitClass and throws if any of them fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_BudgetRow(ByVal row As _BudgetRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Arguments go into ItemArray by position, so their order must match the column order in
        ''' InitClass. For example, Value lands at index 6 and KeyInDate at index 8. A Year longer
        ''' than 4 characters or a repeated key combination makes the assignment or the Add throw,
        ''' and the row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_BudgetRow(ByVal qBudgetCode As String, ByVal Year As String, ByVal GroupTitle As String, ByVal Currency As String, ByVal qAssetClass As String, ByVal Description As String, ByVal Value As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _BudgetRow
            Dim row_BudgetRow As _BudgetRow = CType(Me.NewRow,_BudgetRow)
            Dim columnValuesArray() As Object = New Object() {qBudgetCode, Year, GroupTitle, Currency, qAssetClass, Description, Value, KeyInBy, KeyInDate}
            row_BudgetRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_BudgetRow)
            Return row_BudgetRow
        End Function
        
        ''' <summary>
        ''' Rows.Find uses the primary key set by Constraint1, so the values must follow its column
        ''' order: qBudgetCode, Year, GroupTitle, Currency, qAssetClass. It returns Nothing when no
        ''' row has that exact combination.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBudgetCodeYearGroupTitleCurrencyqAssetClass(ByVal qBudgetCode As String, ByVal Year As String, ByVal GroupTitle As String, ByVal Currency As String, ByVal qAssetClass As String) As _BudgetRow
            Return CType(Me.Rows.Find(New Object() {qBudgetCode, Year, GroupTitle, Currency, qAssetClass}),_BudgetRow)
        End Function
        
        ''' <summary>
        ''' The clone's column fields are bound again by name so that its typed properties point at
        ''' the columns in the clone's own collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As _BudgetDataTable = CType(MyBase.Clone,_BudgetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh instance, such as during Clone, so
        ''' the copy is a _BudgetDataTable rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New _BudgetDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqBudgetCode = MyBase.Columns("qBudgetCode")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnGroupTitle = MyBase.Columns("GroupTitle")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqBudgetCode = New DataColumn("qBudgetCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBudgetCode)
            Me.columnYear = New DataColumn("Year", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnGroupTitle = New DataColumn("GroupTitle", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupTitle)
            Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnValue = New DataColumn("Value", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes this unique constraint the table's PrimaryKey, and both Find
            ' and duplicate-key rejection depend on it. A second row matching all five key values
            ' throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBudgetCode, Me.columnYear, Me.columnGroupTitle, Me.columnCurrency, Me.columnqAssetClass}, true))
            ' Every one of the nine columns rejects DBNull, so a row cannot be added until each
            ' field has a value.
            Me.columnqBudgetCode.AllowDBNull = false
            Me.columnqBudgetCode.MaxLength = 20
            Me.columnYear.AllowDBNull = false
            ' Year is stored as a string of at most 4 characters, and Currency below is limited to
            ' 3.
            Me.columnYear.MaxLength = 4
            Me.columnGroupTitle.AllowDBNull = false
            Me.columnGroupTitle.MaxLength = 20
            Me.columnCurrency.AllowDBNull = false
            Me.columnCurrency.MaxLength = 3
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnDescription.AllowDBNull = false
            ' A MaxLength of 2147483647, the largest Integer, leaves Description effectively
            ' unbounded.
            Me.columnDescription.MaxLength = 2147483647
            ' Value and KeyInDate get no MaxLength because the limit applies only to string
            ' columns; for them only the not-null rule holds.
            Me.columnValue.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_BudgetRow() As _BudgetRow
            Return CType(Me.NewRow,_BudgetRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _BudgetRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_BudgetRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._BudgetRowChangedEvent) Is Nothing) Then
                RaiseEvent _BudgetRowChanged(Me, New _BudgetRowChangeEvent(CType(e.Row,_BudgetRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._BudgetRowChangingEvent) Is Nothing) Then
                RaiseEvent _BudgetRowChanging(Me, New _BudgetRowChangeEvent(CType(e.Row,_BudgetRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._BudgetRowDeletedEvent) Is Nothing) Then
                RaiseEvent _BudgetRowDeleted(Me, New _BudgetRowChangeEvent(CType(e.Row,_BudgetRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._BudgetRowDeletingEvent) Is Nothing) Then
                RaiseEvent _BudgetRowDeleting(Me, New _BudgetRowChangeEvent(CType(e.Row,_BudgetRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_BudgetRow(ByVal row As _BudgetRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' Builds a whole dsCALSAVOGeneral only to read its namespace and serializable schema, so
            ' every call pays for a full dataset construction.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace comes from the dataset instance built above, so it always equals
            ' dsCALSAVOGeneral's own namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_BudgetDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs may already contain the dataset schema, since both typed tables shown here offer
            ' the same dsCALSAVOGeneral schema. This check avoids adding a second copy when one
            ' already matches.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schemaItem As Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and then compared with each
                    ' schema xs holds under the same target namespace.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schemaItem = CType(schemas.Current,Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so its length reflects
                        ' only the current schema.
                        s2.SetLength(0)
                        schemaItem.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The loop ran until the end of s1, so this candidate is treated as
                            ' already present and the type is returned without adding anything.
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
            ' Registers the dataset schema under its target namespace so that consumers of xs can
            ' resolve the returned type's content.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAuditLogDataTable
        Inherits TypedTableBase(Of aaDORDAVIOAuditLogRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Follows the same sequence as the _Budget constructor: the table name is set, then
            ' InitClass runs between BeginInit and EndInit.
            MyBase.New
            Me.TableName = "aaDORDAVIOAuditLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
