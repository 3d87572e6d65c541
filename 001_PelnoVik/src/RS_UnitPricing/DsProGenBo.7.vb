' Defines part of the typed DataSet DsProGenBo with two nested typed tables:
' pPriceChangeCheckDataTable, which holds two parallel sets of Decimal figures (suffixes _1 and
' _2) next to Double change columns and an Integer Alert, and sp_GetRebateAmtListDataTable, which
' holds stock and fund codes with Decimal rebate figures. Each table builds its columns in
' InitClass and creates typed rows through NewRowFromBuilder, so NewRow and the Add and New
' helpers hand back its own row class. Each table also raises the DataTable row notifications
' again as typed events, after the base handlers have run. InitVars rebinds the column fields by
' name after cloning or deserialization, so the names used in InitClass and InitVars must match.
' GetTypedTableSchema supplies the XML schema used when a table is serialized and adds the
' container's schema to the caller's set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UnitPricing
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pPriceChangeCheckDataTable
        Inherits TypedTableBase(Of pPriceChangeCheckRow)
        
        ''' <summary>
        ''' The column fields hold the DataColumn objects that InitClass adds to Columns, so members
        ''' can reach a column directly instead of looking it up by name each time.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnqAssetClass As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnABFCorpEvent As DataColumn
        
        ''' <summary>
        ''' The _1 and _2 groups carry the same five figures (MV, PriceFC, PriceSC, UFV and ValGain)
        ''' as two parallel Decimal sets, and InitClass marks all ten of them read-only.
        ''' </summary>
        Private columnMV_1 As DataColumn
        
        Private columnPriceFC_1 As DataColumn
        
        Private columnPriceSC_1 As DataColumn
        
        Private columnUFV_1 As DataColumn
        
        Private columnValGain_1 As DataColumn
        
        Private columnMV_2 As DataColumn
        
        Private columnPriceFC_2 As DataColumn
        
        Private columnPriceSC_2 As DataColumn
        
        Private columnUFV_2 As DataColumn
        
        Private columnValGain_2 As DataColumn
        
        ''' <summary>
        ''' ABFChange, PriceChangeFC and PriceChangeSC are typed Double, while the _1 and _2 figures
        ''' are Decimal, so values here follow binary floating-point rounding rather than exact
        ''' decimal arithmetic.
        ''' </summary>
        Private columnABFChange As DataColumn
        
        Private columnPriceChangeFC As DataColumn
        
        Private columnPriceChangeSC As DataColumn
        
        ''' <summary>
        ''' Alert is an Integer column and, like every numeric column in this table, is read-only
        ''' once a row belongs to the table.
        ''' </summary>
        Private columnAlert As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and that order sets each column's ordinal, which
            ' ItemArray assignments and positional reads depend on.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnABFCorpEvent = New DataColumn("ABFCorpEvent", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABFCorpEvent)
            Me.columnMV_1 = New DataColumn("MV_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMV_1)
            Me.columnPriceFC_1 = New DataColumn("PriceFC_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFC_1)
            Me.columnPriceSC_1 = New DataColumn("PriceSC_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSC_1)
            Me.columnUFV_1 = New DataColumn("UFV_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV_1)
            Me.columnValGain_1 = New DataColumn("ValGain_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValGain_1)
            Me.columnMV_2 = New DataColumn("MV_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMV_2)
            Me.columnPriceFC_2 = New DataColumn("PriceFC_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceFC_2)
            Me.columnPriceSC_2 = New DataColumn("PriceSC_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceSC_2)
            Me.columnUFV_2 = New DataColumn("UFV_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFV_2)
            Me.columnValGain_2 = New DataColumn("ValGain_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValGain_2)
            Me.columnABFChange = New DataColumn("ABFChange", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABFChange)
            Me.columnPriceChangeFC = New DataColumn("PriceChangeFC", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeFC)
            Me.columnPriceChangeSC = New DataColumn("PriceChangeSC", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceChangeSC)
            Me.columnAlert = New DataColumn("Alert", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlert)
            ' MaxLength limits apply only to the String columns, so assigning a longer string is
            ' rejected. For example, qAssetClass accepts "ABC" but not a four-character code.
            Me.columnqStockCode.MaxLength = 50
            ' A read-only column can still receive values while a row is detached or when data is
            ' loaded, but assigning one on a row already in the table raises ReadOnlyException.
            ' Here only qStockCode, Description and ABFCorpEvent stay writable.
            Me.columnqAssetClass.ReadOnly = true
            Me.columnqAssetClass.MaxLength = 3
            Me.columnDescription.MaxLength = 500
            Me.columnABFCorpEvent.MaxLength = 5
            Me.columnMV_1.ReadOnly = true
            Me.columnPriceFC_1.ReadOnly = true
            Me.columnPriceSC_1.ReadOnly = true
            Me.columnUFV_1.ReadOnly = true
            Me.columnValGain_1.ReadOnly = true
            Me.columnMV_2.ReadOnly = true
            Me.columnPriceFC_2.ReadOnly = true
            Me.columnPriceSC_2.ReadOnly = true
            Me.columnUFV_2.ReadOnly = true
            Me.columnValGain_2.ReadOnly = true
            Me.columnABFChange.ReadOnly = true
            Me.columnPriceChangeFC.ReadOnly = true
            Me.columnPriceChangeSC.ReadOnly = true
            Me.columnAlert.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpPriceChangeCheckRow() As pPriceChangeCheckRow
            ' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The returned row
            ' is detached and joins the table only when it is added to Rows.
            Return CType(Me.NewRow,pPriceChangeCheckRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override is the single place where typed rows are constructed, which is what
            ' lets every cast to pPriceChangeCheckRow in this class succeed.
            Return New pPriceChangeCheckRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' GetRowType tells the base DataTable which row class to expect when it allocates row
            ' arrays, for example in Select results.
            Return GetType(pPriceChangeCheckRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the untyped RowChanged event are
            ' notified before the typed event fires.
            MyBase.OnRowChanged(e)
            ' The cast is valid because every row in this table comes from NewRowFromBuilder.
            ' e.Action passes through unchanged, for example Add, Change or Commit.
            RaiseEvent pPriceChangeCheckRowChanged(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' This fires before the change is applied, so an exception thrown by a handler of
            ' either the untyped or the typed event stops the change from taking effect.
            MyBase.OnRowChanging(e)
            RaiseEvent pPriceChangeCheckRowChanging(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' At this point the row is in the Deleted state, so handlers that read its current
            ' column values get DeletedRowInaccessibleException and must use the Original version
            ' instead.
            RaiseEvent pPriceChangeCheckRowDeleted(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' This fires before Delete marks the row, so handlers can still read its current
            ' values here.
            RaiseEvent pPriceChangeCheckRowDeleting(Me, New pPriceChangeCheckRowChangeEvent(CType(e.Row,pPriceChangeCheckRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepPriceChangeCheckRow(ByVal row As pPriceChangeCheckRow)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no deletion remains in the table's change tracking for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is a sequence of two wildcards: any number of
            ' elements from the XML Schema namespace, followed by at least one element from the
            ' diffgram namespace, both validated laxly. Two fixed attributes record the dataset
            ' namespace and the table type name, which let a reader map the XML back to this table
            ' class.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is created only to read its Namespace and its serializable
            ' schema, and it holds no data.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MinOccurs 1 the diffgram element is required, while the schema wildcard before
            ' it may occur zero times.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pPriceChangeCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The container's schema is added to xs only if no schema with identical content is
            ' already registered under the same target namespace. This keeps repeated calls for
            ' several tables from adding the same schema twice.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once to s1. Each registered schema in that
                    ' namespace is then written to s2 and compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate, so lengths and bytes from an
                        ' earlier candidate cannot carry over.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most mismatches without reading bytes.
                        ' Only when the lengths are equal does the byte loop run, with both
                        ' streams rewound to the start.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances while the bytes agree and stops at the first
                            ' difference or at the end of s1. For two 1200-byte schemas that
                            ' differ at byte 40, it stops with Position 40 or 41, not 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Because the lengths are equal, reaching the end of s1 means every
                            ' byte matched, so the registered schema is identical and nothing is
                            ' added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is absent from xs or when no registered schema
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetRebateAmtListDataTable
        Inherits TypedTableBase(Of sp_GetRebateAmtListRow)
        
        ''' <summary>
        ''' As in the other table, these fields point at the columns InitClass creates, and InitVars
        ''' rebinds them on clones and deserialized copies.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnRebateFeeRate As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnRebateAmt As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the columns are built. BeginInit and EndInit wrap
            ' InitClass so that the column and constraint setup is applied as one initialization.
            MyBase.New
            Me.TableName = "sp_GetRebateAmtList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table. It reads table.DataSet, so the
            ' source table must belong to a DataSet, or the comparisons throw
            ' NullReferenceException.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the parent
            ' DataSet, so in the usual case they keep following the DataSet's values. Locales are
            ' compared by name, for example en-US against en-GB.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. No columns are created or
            ' bound in this constructor, so the column fields stay Nothing until InitVars runs.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then points the fields at those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' These properties expose the bound DataColumn objects, for example for building
                ' expressions, sorting or Select filters by column.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RebateAmtColumn() As DataColumn
            Get
                Return Me.columnRebateAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count returns Rows.Count, which includes rows marked Deleted that have not yet
                ' been accepted. Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetRebateAmtListRow
            Get
                ' The index is zero-based into Rows, and an out-of-range index raises
                ' IndexOutOfRangeException from the row collection.
                Return CType(Me.Rows(index),sp_GetRebateAmtListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised from the OnRowChanging and OnRowChanged overrides below,
        ''' after the base handlers have run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowChanging As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowChanged As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowDeleting As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetRebateAmtListRowDeleted As sp_GetRebateAmtListRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_GetRebateAmtListRow(ByVal row As sp_GetRebateAmtListRow)
            ' The row must come from this table's NewRow and must still be detached. Adding it
            ' enforces the unique qStockCode and the non-null qFundCode and MarketValueFC rules
            ' set in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addsp_GetRebateAmtListRow(ByVal qStockCode As String, ByVal qFundCode As String, ByVal RebateFeeRate As Decimal, ByVal MarketValueFC As Decimal, ByVal RebateAmt As Decimal) As sp_GetRebateAmtListRow
            ' The values are mapped by position in InitClass column order (qStockCode, qFundCode,
            ' RebateFeeRate, MarketValueFC, RebateAmt), so reordering the columns there would
            ' shift which value lands in which column.
            Dim rowsp_GetRebateAmtListRow As sp_GetRebateAmtListRow = CType(Me.NewRow,sp_GetRebateAmtListRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, qFundCode, RebateFeeRate, MarketValueFC, RebateAmt}
            rowsp_GetRebateAmtListRow.ItemArray = columnValuesArray
            ' Adding a second row with qStockCode "ABC" when "ABC" is already present raises
            ' ConstraintException, and the new row stays out of the table.
            Me.Rows.Add(rowsp_GetRebateAmtListRow)
            Return rowsp_GetRebateAmtListRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the copy through CreateInstance. InitVars then rebinds the
            ' copy's fields by name, so its accessors refer to the copy's own columns rather than
            ' to unset fields.
            Dim cln As sp_GetRebateAmtListDataTable = CType(MyBase.Clone,sp_GetRebateAmtListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' CreateInstance lets the base clone and copy logic produce this typed table instead
            ' of a plain DataTable.
            Return New sp_GetRebateAmtListDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. If a name is absent from the collection, the field is
            ' left as Nothing, and any later use of that column property then fails.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnRebateAmt = MyBase.Columns("RebateAmt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Five columns are built in a fixed order. qStockCode and qFundCode are strings, and
            ' the other three are Decimal.
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnRebateFeeRate = New DataColumn("RebateFeeRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateFeeRate)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnRebateAmt = New DataColumn("RebateAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateAmt)
            ' Constraint1 makes qStockCode unique without making it a primary key, as the false
            ' argument indicates. Duplicate stock codes are therefore rejected when rows are added
            ' or changed.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode}, false))
            Me.columnqStockCode.Unique = true
            Me.columnqStockCode.MaxLength = 50
            ' qFundCode and MarketValueFC must be non-null, so adding a row that leaves either
            ' unset raises NoNullAllowedException.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnMarketValueFC.AllowDBNull = false
            ' RebateAmt is read-only once a row is in the table, so its value has to be supplied
            ' before the row is added or when data is loaded.
            Me.columnRebateAmt.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_GetRebateAmtListRow() As sp_GetRebateAmtListRow
            ' The returned row is detached and must be filled in, including qFundCode and
            ' MarketValueFC, before it is passed to Addsp_GetRebateAmtListRow.
            Return CType(Me.NewRow,sp_GetRebateAmtListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row in this table is created here, which keeps the casts in Item and in the
            ' event overrides valid.
            Return New sp_GetRebateAmtListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' This reports the typed row class to the base DataTable for its row array
            ' allocations.
            Return GetType(sp_GetRebateAmtListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base RowChanged subscribers are notified first, then the typed
            ' sp_GetRebateAmtListRowChanged event is raised with the same action.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_GetRebateAmtListRowChanged(Me, New sp_GetRebateAmtListRowChangeEvent(CType(e.Row,sp_GetRebateAmtListRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' An exception thrown by either the untyped or the typed handler here prevents the
            ' pending change from being applied to the row.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_GetRebateAmtListRowChanging(Me, New sp_GetRebateAmtListRowChangeEvent(CType(e.Row,sp_GetRebateAmtListRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
