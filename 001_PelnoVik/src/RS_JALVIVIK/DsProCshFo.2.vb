' Defines typed DataTable classes nested in the DsProCshFo dataset: the schema hook of the cash
' projection table, the full summary table with six typed columns, and the constructor of the cash
' flow details table. A new summary table is named, then gets its columns and limits from
' InitClass inside a BeginInit/EndInit bracket. After a clone or deserialization, InitVars rebinds
' the cached column fields by name instead. Row notifications from the base DataTable are
' re-raised as typed events after the base handling runs. Each GetTypedTableSchema builds an XML
' schema type for its table and adds the dataset's schema to the caller's set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenCashProjectionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionRow)
            
            ''' <summary>
            ''' Describes this table to XML serialization as a complex type with two wildcard
            ''' elements and two fixed attributes, and makes sure xs holds the dataset schema that
            ''' type refers to; the same type object is returned whether or not anything was added
            ''' to xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is made only to read its Namespace and its serializable
                ' schema; it holds no rows.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard takes zero or more elements from the XML Schema namespace,
                ' and Lax means they are validated only when a matching schema is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard needs at least one element from the diffgram namespace;
                ' MaxOccurs is left at its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixing "namespace" to the dataset namespace lets a reader tie this table type to
                ' the dataset schema added below.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed type name must match this class's name so the serialized table can be
                ' mapped back to it.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenCashProjectionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already holds schemas for the same
                ' target namespace; otherwise the schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1 so that each candidate from
                        ' the set can be compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes left from a
                            ' longer earlier candidate cannot make the lengths or contents look
                            ' equal.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule a candidate out at once, without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the end of s1 or just after the first differing byte. For two
                                ' 1200-byte schemas that differ at index 299, s1 stops at position
                                ' 300.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equals Length only when every byte matched, so an
                                ' identical schema is already in xs and is not added a second
                                ' time. In the 1200-byte example, position 300 fails this test and
                                ' the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams even when Write or the enumeration throws
                        ' part way through.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or when no candidate matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenCashProjectionSummaryDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenCashProjectionSummaryRow)
            
            ''' <summary>
            ''' The six column fields cache the table's columns so the accessors skip name lookups.
            ''' InitClass sets them on a new table, and InitVars sets them after a clone or
            ''' deserialization.
            ''' </summary>
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnSetDate As Global.System.Data.DataColumn
            
            Private columnTotalSum As Global.System.Data.DataColumn
            
            Private columnCategory As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The name is set first, and the columns are built between BeginInit and EndInit so
            ''' the table finishes initializing only once they exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenCashProjectionSummary"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings, but no columns, from another table. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from that table's dataset, so values it
            ''' inherited stay inherited here. The table must belong to a DataSet, because its
            ''' DataSet is read before any check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two equal cultures given as
                ' separate objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor rebuilds the columns from the serialized data, so only InitVars
            ''' runs here. Calling InitClass would try to add columns whose names already exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, which is Nothing if InitVars found no column of that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SetDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSetDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSumColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSum
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in Rows, including rows marked Deleted whose deletion has not yet
            ''' been accepted.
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
            ''' Casts the base row to the typed row. This works because NewRowFromBuilder creates
            ''' every row of this table, and an index out of range throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenCashProjectionSummaryRow
                Get
                    Return CType(Me.Rows(index),sp_GenCashProjectionSummaryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the OnRow overrides below, each after
            ''' the base method has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowChanging As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowChanged As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowDeleting As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenCashProjectionSummaryRowDeleted As sp_GenCashProjectionSummaryRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by Newsp_GenCashProjectionSummaryRow; a row that already belongs to
            ''' a table is rejected by Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenCashProjectionSummaryRow(ByVal row As sp_GenCashProjectionSummaryRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values go into ItemArray by position, so their order must match the column order in
            ''' InitClass. For example ("Fund A", "FA1", a date, 1500.25D, "Cash", "EUR") fills
            ''' FundName through StockCurrency in turn. A Nothing FundName leaves that column null,
            ''' which AllowDBNull = False rejects when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenCashProjectionSummaryRow(ByVal FundName As String, ByVal qFundCode As String, ByVal SetDate As Date, ByVal TotalSum As Decimal, ByVal Category As String, ByVal StockCurrency As String) As sp_GenCashProjectionSummaryRow
                Dim rowsp_GenCashProjectionSummaryRow As sp_GenCashProjectionSummaryRow = CType(Me.NewRow,sp_GenCashProjectionSummaryRow)
                Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, SetDate, TotalSum, Category, StockCurrency}
                ' Setting ItemArray on the detached row applies the column types and length limits
                ' before Rows.Add attaches the row and raises the change events.
                rowsp_GenCashProjectionSummaryRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenCashProjectionSummaryRow)
                Return rowsp_GenCashProjectionSummaryRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure, and InitVars then rebinds the cached fields by
            ''' name, so the accessors on the copy return the copy's own columns rather than this
            ''' table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GenCashProjectionSummaryDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummaryDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base operations that need a new table of the same kind, such as Clone, call this
            ''' method, so they produce the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GenCashProjectionSummaryDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing collection and does not create any; a
            ''' name that is not found leaves that field Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSetDate = MyBase.Columns("SetDate")
                Me.columnTotalSum = MyBase.Columns("TotalSum")
                Me.columnCategory = MyBase.Columns("Category")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls sets the column positions that ItemArray in the
            ''' add method depends on. SetDate and TotalSum get no limits here and accept nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSetDate = New Global.System.Data.DataColumn("SetDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetDate)
                Me.columnTotalSum = New Global.System.Data.DataColumn("TotalSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSum)
                Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCategory)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' FundName must hold a value once the row is in the table, and holds at most 350
                ' characters; a longer string is rejected when it is set.
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                ' MaxLength applies only to string columns, so qFundCode allows 15 characters and
                ' StockCurrency at most 3, as in "EUR".
                Me.columnqFundCode.MaxLength = 15
                ' Category can't be changed by assignment once the row is in the table, and holds
                ' at most 40 characters.
                Me.columnCategory.ReadOnly = true
                Me.columnCategory.MaxLength = 40
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' The returned row is detached, with the column defaults, until it is passed to
            ''' Addsp_GenCashProjectionSummaryRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenCashProjectionSummaryRow() As sp_GenCashProjectionSummaryRow
                Return CType(Me.NewRow,sp_GenCashProjectionSummaryRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this method to create rows, so every row in the table is a typed row,
            ''' which the casts in Item and in the events rely on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GenCashProjectionSummaryRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so it can create arrays of that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenCashProjectionSummaryRow)
            End Function
            
            ''' <summary>
            ''' The base method runs first, then the typed event is raised only when a handler is
            ''' attached; the hidden Event field is Nothing when there are none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowChanged(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, with the same pattern as OnRowChanged, so a
            ''' handler that throws here stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowChanging(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' e.Action tells handlers which kind of change removed the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowDeleted(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row can still be read, before it is marked Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenCashProjectionSummaryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenCashProjectionSummaryRowDeleting(Me, New sp_GenCashProjectionSummaryRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so the row is taken out
            ''' of the table instead of left marked Deleted for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenCashProjectionSummaryRow(ByVal row As sp_GenCashProjectionSummaryRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works as the cash projection table's schema function does, with only the fixed
            ''' tableTypeName changed: the wildcards and the namespace attribute are built the same
            ''' way, and the dataset schema is added to xs unless a byte-identical copy is there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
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
                ' This string must name this class, or readers would map the serialized table to
                ' another type.
                attribute2.FixedValue = "sp_GenCashProjectionSummaryDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only a set that already holds schemas for this namespace needs the duplicate
                ' check below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate so the length test compares only
                            ' that candidate's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads matching bytes in step from both streams and stops at the
                                ' first difference or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' All bytes matched, so the dataset schema is already in xs and
                                ' adding it again is skipped.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the comparison ends in a return, a
                        ' normal exit or an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the dataset schema is added and the type
                ' returned refers to it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RptRCCashFlowDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RptRCCashFlowDetailsRow)
            
            ''' <summary>
            ''' Names the table, then builds its columns between BeginInit and EndInit, in the same
            ''' order of steps as the summary table's constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RptRCCashFlowDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
