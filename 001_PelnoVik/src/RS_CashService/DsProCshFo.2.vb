' Defines typed tables for cash projection results, a cash projection summary and cash flow report
' details, all nested in the DsProCshFo data set. A table built through its public constructor
' creates its columns in InitClass and keeps references to them in fields. Tables made by cloning
' or deserialization instead re-bind those fields by column name through InitVars. Row add, remove
' and lookup members cast plain DataRows to the table's row type, and the overridden row events
' re-raise each base event as a typed event. Each table's shared GetTypedTableSchema supplies its
' XML schema type and adds the whole data set schema to the caller's schema set unless an
' identical schema is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GenCashProjectionDataTable
            Inherits TypedTableBase(Of sp_GenCashProjectionRow)
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of any XML Schema content
            ''' followed by one or more diffgram elements, plus fixed attributes naming the data set
            ''' namespace and the table type. As a side effect it puts the data set schema into xs.
            ''' A byte-for-byte comparison ensures that an identical schema already in the set is
            ''' not added a second time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh data set is created only to read its Namespace and its serializable
                ' schema; it is not returned or kept.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' Allows any number of elements, including none, from the XML Schema namespace,
                ' such as an inline schema, validated only where a declaration is found (Lax).
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' At least one element from the diffgram namespace must follow, so the table
                ' content is expected in diffgram form.
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both fixed attributes let a reader of the schema tell which data set namespace
                ' and which table type the element belongs to.
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when the set already holds schemas for the same target
                ' namespace; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        ' The data set schema is serialized once into s1 and reused as the
                        ' reference for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes left over from a
                            ' longer earlier schema do not stay at its end.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Comparing lengths first skips the byte loop for most non-matches; a
                            ' 1200-byte candidate is never read byte by byte against a 1180-byte
                            ' reference.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read one byte at a time in step until s1 is
                                ' exhausted or a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, the candidate is taken as the same
                                ' schema and the type is returned without touching xs.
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
                ' Reached when the namespace was absent or no candidate matched, so the data set
                ' schema joins the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenCashProjectionSummaryDataTable
            Inherits TypedTableBase(Of sp_GenCashProjectionSummaryRow)
            
            ''' <summary>
            ''' Fields holding the table's six columns. InitClass fills them on a new table, and
            ''' InitVars fills them after Clone or deserialization; the Column properties return
            ''' them as they are.
            ''' </summary>
            Private columnFundName As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnSetDate As DataColumn
            
            Private columnTotalSum As DataColumn
            
            Private columnCategory As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            ''' <summary>
            ''' Sets the table name before InitClass adds the columns. The BeginInit and EndInit
            ''' bracket defers initialization work until all columns and constraints are in place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenCashProjectionSummary"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from table, not columns or rows. CaseSensitive,
            ''' Locale and Namespace are copied only when they differ from the owning data set's, so
            ''' matching values keep following the data set. table must belong to a DataSet, because
            ''' table.DataSet is read without a check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and Locale is not overridden.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data; InitVars then
            ''' points the column fields at them by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column, which callers can use to read or write the FundName field
            ''' of any row in this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SetDateColumn() As DataColumn
                Get
                    Return Me.columnSetDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TotalSumColumn() As DataColumn
                Get
                    Return Me.columnTotalSum
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CategoryColumn() As DataColumn
                Get
                    Return Me.columnCategory
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. Browsable(false) hides it from design-time property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at index to the typed row; an index outside 0 to Count - 1 makes Rows
            ''' throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionSummaryRow
                Get
                    Return CType(Me.Rows(index),sp_GenCashProjectionSummaryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events are raised by the OnRow overrides below, each only when at
            ''' least one handler is attached.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowChanging As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowChanged As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowDeleting As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowDeleted As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was made by this table; DataRowCollection.Add rejects a row that
            ''' already belongs to a table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionSummaryRow(ByVal row As sp_GenCashProjectionSummaryRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The values go in by position, so their
            ''' order must match the column order set in InitClass. A Nothing FundName is refused
            ''' when the row is added, because FundName disallows nulls. A StockCurrency of four
            ''' characters, such as "ABCD", exceeds MaxLength 3 and is rejected when the value is
            ''' set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionSummaryRow(ByVal FundName As String, ByVal qFundCode As String, ByVal SetDate As Date, ByVal TotalSum As Decimal, ByVal Category As String, ByVal StockCurrency As String) As sp_GenCashProjectionSummaryRow
                Dim rowsp_GenCashProjectionSummaryRow As sp_GenCashProjectionSummaryRow = CType(Me.NewRow,sp_GenCashProjectionSummaryRow)
                Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, SetDate, TotalSum, Category, StockCurrency}
                ' Setting ItemArray on the still-detached row lets the read-only Category column
                ' take a value, since ReadOnly only blocks changes once the row is in the table.
                rowsp_GenCashProjectionSummaryRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenCashProjectionSummaryRow)
                Return rowsp_GenCashProjectionSummaryRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance from CreateInstance; InitVars then
            ''' re-binds the fields to the columns that the clone actually holds, looked up by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GenCashProjectionSummaryDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummaryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a new instance of the same table type, for
            ''' example during Clone, so the copy stays typed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GenCashProjectionSummaryDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. A name missing from Columns leaves its field as
            ''' Nothing, so the matching Column property would return Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnTotalSum = MyBase.Columns("TotalSum")
                Me.columnCategory = MyBase.Columns("Category")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes each column's ordinal, and the positional
            ''' ItemArray in Addsp_GenCashProjectionSummaryRow relies on it. Constraints are set
            ''' only after all six columns exist.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSetDate = New DataColumn("SetDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnTotalSum = New DataColumn("TotalSum", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSum)
                Me.columnCategory = New DataColumn("Category", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' FundName is required and limited to 350 characters, qFundCode to 15 and Category
                ' to 40. Category is read-only once a row is in the table, and StockCurrency holds
                ' at most three characters.
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnqFundCode.MaxLength = 15
                Me.columnCategory.ReadOnly = true
                Me.columnCategory.MaxLength = 40
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row, which is not in Rows until it is passed to
            ''' Addsp_GenCashProjectionSummaryRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GenCashProjectionSummaryRow() As sp_GenCashProjectionSummaryRow
                Return CType(Me.NewRow,sp_GenCashProjectionSummaryRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, so every row the table creates is a
            ''' sp_GenCashProjectionSummaryRow; the casts in Item and in the event overrides depend
            ''' on that.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenCashProjectionSummaryRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenCashProjectionSummaryRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers see the change before
            ''' the typed event is raised with the same row and action.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowChanged(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged. An exception thrown by a typed RowChanging handler
            ''' propagates to the code that made the change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowChanging(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, with the same row wrapped in the typed event arguments.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowDeleted(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, after the base handler has run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowDeleting(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once, rather than marking it Deleted
            ''' the way DataRow.Delete does, so no pending deletion is left for an adapter update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummaryRow(ByVal row As sp_GenCashProjectionSummaryRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works exactly like the other tables' GetTypedTableSchema; only the fixed
            ''' tableTypeName value differs, so the shared data set schema is added to xs at most
            ''' once no matter how many tables ask for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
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
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value is what identifies the table type in the element's schema.
                attribute2.FixedValue = "sp_GenCashProjectionSummaryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same duplicate check as before: a byte-identical schema already in xs stops the
                ' data set schema from being added again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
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
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RptRCCashFlowDetailsDataTable
            Inherits TypedTableBase(Of sp_RptRCCashFlowDetailsRow)
            
            ''' <summary>
            ''' Fields for the table's fourteen columns, one field per column, filled when the
            ''' table's columns are created.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnPrintPageFlag As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnAdditionalCash As DataColumn
            
            Private columnCapitalInOut As DataColumn
            
            Private columnActualBankBalance As DataColumn
            
            Private columnGLBankBalance As DataColumn
            
            Private columnEffectiveBankBalance As DataColumn
            
            Private columnInflow As DataColumn
            
            Private columnOutflow As DataColumn
            
            Private columnCashAvailable As DataColumn
            
            Private columnClosingBankBalance As DataColumn
            
            Private columnTotalPlacement As DataColumn
            
            ''' <summary>
            ''' Names the table sp_RptRCCashFlowDetails before InitClass runs within the BeginInit
            ''' and EndInit bracket, in the same order as the summary table's constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RptRCCashFlowDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed row events for this table: Changing, Changed, Deleting and Deleted, each with
            ''' a sp_RptRCCashFlowDetailsRowChangeEventHandler.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowChanging As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowChanged As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowDeleting As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RptRCCashFlowDetailsRowDeleted As sp_RptRCCashFlowDetailsRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
