' Defines typed DataTable classes nested inside the dsCALSAVOGeneral DataSet: a budget table keyed
' on five string columns, an audit-log table with its column fields and row events, and XML schema
' providers for the report-widget and budget tables. For the budget table, InitClass creates the
' columns and the composite primary key. InitVars rebinds the cached column fields after cloning
' or deserialization. Rows added through Rows.Add are checked against the key, null and length
' rules, and the OnRow* overrides then re-raise typed events. Each GetTypedTableSchema gives the
' XML serializer a wrapper schema type and adds the DataSet's own schema to the caller's schema
' set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class _RptWidgetDataTable
            Inherits TypedTableBase(Of _RptWidgetRow)
            
            ''' <summary>
            ''' The XmlSerializer calls this when it needs a schema for the table. It returns a
            ''' complex type whose content is open. A throwaway DataSet instance is built only to
            ''' read its namespace and its serializable schema. The DataSet schema is added to xs
            ''' unless an identical schema is already registered under the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Wrapper type returned in every path, whether or not the DataSet schema is added
                ' to xs.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, so an inline schema may appear or be left out.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the object model's way of saying the maximum occurrence is
                ' unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                ' With lax processing, wildcard content is validated only when a matching
                ' declaration can be found, and is skipped otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where the table's rows travel.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Unlike any1, MinOccurs is 1 and MaxOccurs is left at its default, so the
                ' diffgram element is mandatory.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' A fixed attribute ties the type to the DataSet's namespace, so readers can tell
                ' which DataSet schema the content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The second fixed attribute records the CLR table type name. This copy differs
                ' from the budget table's method only in this string.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_RptWidgetDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializable form of the whole DataSet schema. This is what gets compared with,
                ' or added to, xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison happens only when xs already holds schemas for this target namespace.
                ' With an empty set, control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1, then compared against
                        ' each existing schema in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so bytes from the previous schema
                            ' do not remain past the new length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a match cheaply. For example, 4,100
                            ' bytes against 4,096 bytes skips straight to the next schema without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because Write left their positions at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads the two streams in step until s1 is exhausted or a pair of
                                ' bytes differs. The loop body is empty because ReadByte itself
                                ' moves both positions forward.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If the scan reached the end of s1, the schema counts as already
                                ' present, and the method returns without adding a duplicate to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema matched or xs had none for this namespace. The
                ' DataSet schema is registered here so the returned type's content can be
                ' resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _BudgetDataTable
            Inherits TypedTableBase(Of _BudgetRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn that InitClass creates. The typed properties
            ''' and the Find and Add helpers read these fields, so they must be rebound whenever the
            ''' table's columns are replaced.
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
            
            ''' <summary>
            ''' Public constructor for a standalone budget table. It builds the full schema inside a
            ''' BeginInit/EndInit pair, so the key constraint is applied once the columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_Budget"
                ' BeginInit delays constraint and expression setup until EndInit, so the order in
                ' which InitClass adds columns and the constraint does not matter.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds an empty shell from an untyped table. It copies only table-level settings,
            ''' not columns or rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet. Otherwise the new table keeps inheriting them. Because of
                ' these comparisons, table must belong to a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example, a table on fr-FR inside a
                ' DataSet on en-US gets fr-FR set explicitly, while two en-US locales leave Locale
                ' alone.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the columns from info, and InitVars
            ''' then points the cached fields at those restored columns instead of leaving them
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBudgetCodeColumn() As DataColumn
                Get
                    Return Me.columnqBudgetCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YearColumn() As DataColumn
                Get
                    Return Me.columnYear
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GroupTitleColumn() As DataColumn
                Get
                    Return Me.columnGroupTitle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueColumn() As DataColumn
                Get
                    Return Me.columnValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Shadows the row count for typed callers. Browsable(false) keeps it out of designer
            ''' property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default indexer, so table(i) returns a typed row. An index outside 0 to Count - 1
            ''' fails inside Rows, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _BudgetRow
                Get
                    Return CType(Me.Rows(index),_BudgetRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. They fire from the OnRow* overrides
            ''' below, after the base handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _BudgetRowChanging As _BudgetRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _BudgetRowChanged As _BudgetRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _BudgetRowDeleting As _BudgetRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _BudgetRowDeleted As _BudgetRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_BudgetRow(ByVal row As _BudgetRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values in column order and appends it. The array order must match
            ''' the order of Columns.Add in InitClass, because ItemArray assigns values by ordinal
            ''' position.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_BudgetRow(ByVal qBudgetCode As String, ByVal Year As String, ByVal GroupTitle As String, ByVal Currency As String, ByVal qAssetClass As String, ByVal Description As String, ByVal Value As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _BudgetRow
                Dim row_BudgetRow As _BudgetRow = CType(Me.NewRow,_BudgetRow)
                ' Ordinals 0 to 8: the five key columns, then Description, Value, KeyInBy and
                ' KeyInDate.
                Dim columnValuesArray() As Object = New Object() {qBudgetCode, Year, GroupTitle, Currency, qAssetClass, Description, Value, KeyInBy, KeyInDate}
                row_BudgetRow.ItemArray = columnValuesArray
                ' Rows.Add enforces every rule from InitClass. A repeated five-part key throws
                ' ConstraintException. A Nothing string is rejected by AllowDBNull. A Currency
                ' such as "EURO" (4 characters) exceeds MaxLength 3 and throws ArgumentException.
                Me.Rows.Add(row_BudgetRow)
                Return row_BudgetRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key set by Constraint1. The five values must be
            ''' passed in key-column order, and the result is Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBudgetCodeYearGroupTitleCurrencyqAssetClass(ByVal qBudgetCode As String, ByVal Year As String, ByVal GroupTitle As String, ByVal Currency As String, ByVal qAssetClass As String) As _BudgetRow
                ' Rows.Find requires a primary key. The key exists because the UniqueConstraint in
                ' InitClass is created with isPrimaryKey set to true.
                Return CType(Me.Rows.Find(New Object() {qBudgetCode, Year, GroupTitle, Currency, qAssetClass}),_BudgetRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows into an instance from CreateInstance.
            ''' InitVars then rebinds the column fields by name to the clone's own columns, so the
            ''' clone's typed properties do not point at this table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _BudgetDataTable = CType(MyBase.Clone,_BudgetDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when cloning or copying, so the result is a
            ''' _BudgetDataTable rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _BudgetDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the column fields up by name in the current Columns collection. A column
            ''' missing under one of these names leaves its field Nothing.
            ''' </summary>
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
            
            ''' <summary>
            ''' Defines the schema. The order of the Columns.Add calls fixes the column ordinals
            ''' that Add_BudgetRow depends on.
            ''' </summary>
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
                ' Constraint1 makes qBudgetCode, Year, GroupTitle, Currency and qAssetClass
                ' together the primary key. Two rows may share up to four of these values but not
                ' all five.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBudgetCode, Me.columnYear, Me.columnGroupTitle, Me.columnCurrency, Me.columnqAssetClass}, true))
                ' Every column rejects DBNull. A row created with New_BudgetRow must have all nine
                ' values set before it is added.
                Me.columnqBudgetCode.AllowDBNull = false
                ' Length limits: code 20, Year 4, GroupTitle 20, Currency 3, qAssetClass 10,
                ' KeyInBy 50. Each is checked when a value is assigned.
                Me.columnqBudgetCode.MaxLength = 20
                Me.columnYear.AllowDBNull = false
                Me.columnYear.MaxLength = 4
                Me.columnGroupTitle.AllowDBNull = false
                Me.columnGroupTitle.MaxLength = 20
                Me.columnCurrency.AllowDBNull = false
                Me.columnCurrency.MaxLength = 3
                Me.columnqAssetClass.AllowDBNull = false
                Me.columnqAssetClass.MaxLength = 10
                Me.columnDescription.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Description has no practical length limit.
                Me.columnDescription.MaxLength = 2147483647
                ' Value (Decimal) and KeyInDate (Date) have no MaxLength because that setting
                ' applies only to string columns.
                Me.columnValue.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that already carries the table's schema. It is not part
            ''' of the table until it is passed to Add_BudgetRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_BudgetRow() As _BudgetRow
                Return CType(Me.NewRow,_BudgetRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row the table creates is a _BudgetRow. That is
            ''' what lets the CType casts in Item, the Add helpers and the events succeed.
            ''' </summary>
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
            
            ''' <summary>
            ''' Runs the base logic and base event first, then raises the typed event only when
            ''' handlers are attached. The row is wrapped together with the action, such as Add or
            ''' Change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._BudgetRowChangedEvent) Is Nothing) Then
                    RaiseEvent _BudgetRowChanged(Me, New _BudgetRowChangeEvent(CType(e.Row,_BudgetRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change is committed. An exception thrown from a handler
            ''' stops the change in the base path.
            ''' </summary>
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
            
            ''' <summary>
            ''' Fires before a row is marked deleted. The typed handler receives the same row and
            ''' action as the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._BudgetRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _BudgetRowDeleting(Me, New _BudgetRowChangeEvent(CType(e.Row,_BudgetRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright. DataRow.Delete, by
            ''' contrast, leaves a Deleted row to be sent to a data source later.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_BudgetRow(ByVal row As _BudgetRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema-provider logic as the report-widget table's method above. The only
            ''' difference is that tableTypeName is fixed to "_BudgetDataTable". The DataSet schema
            ''' is still added to xs at most once per identical copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_BudgetDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Both providers build the same DataSet schema. Whichever runs second finds the
                ' byte-identical copy in xs and skips the Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Same byte scan as above. Reaching the end of s1 is taken to mean
                                ' the registered schema matches.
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
                ' Adds the DataSet schema when no registered schema in its namespace compared
                ' equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOAuditLogDataTable
            Inherits TypedTableBase(Of aaDORDAVIOAuditLogRow)
            
            ''' <summary>
            ''' Column fields for the audit-log table. Like the budget fields, they hold DataColumn
            ''' references that the table's typed accessors read.
            ''' </summary>
            Private columnA_ID As DataColumn
            
            Private columnActionDate As DataColumn
            
            Private columnActionType As DataColumn
            
            Private columnStatementQuery As DataColumn
            
            Private columnStatementValues As DataColumn
            
            Private columnCategory As DataColumn
            
            Private columnTableName As DataColumn
            
            Private columnUserID As DataColumn
            
            ''' <summary>
            ''' The lowercase name is kept as it stands, because the field is the cached counterpart
            ''' of a column named remark.
            ''' </summary>
            Private columnremark As DataColumn
            
            Private columnIPAddress As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Runs the DataTable base constructor before any schema is set up.
                MyBase.New
                ' The table is named aaDORDAVIOAuditLog, and its column fields are set up between
                ' BeginInit and EndInit.
                Me.TableName = "aaDORDAVIOAuditLog"
                ' BeginInit, InitClass, EndInit follows the same order as the budget constructor,
                ' so constraints are applied only after all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed row events for the audit log. They follow the same Changing, Changed, Deleting
            ''' and Deleted pattern as the budget table's events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowChanging As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowChanged As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowDeleting As aaDORDAVIOAuditLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOAuditLogRowDeleted As aaDORDAVIOAuditLogRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
