' Typed ADO.NET tables that hold report rows: one of fund cash-projection totals (fund name, fund
' code, currency, set date, total sum) and one of placement and deal rows whose columns are
' exposed as typed DataColumn properties. Rows come from NewRow, which the base DataTable routes
' through NewRowFromBuilder so each row is the typed row class, and the Add methods then append
' them. Column fields are filled in two ways: InitClass creates and registers the columns of a
' fresh table, while InitVars rebinds the fields by name to columns that already exist, as after
' Clone or deserialization. Base row events are re-raised as typed events, and GetTypedTableSchema
' supplies the XML schema type used when a table is serialized, adding the owning DataSet's schema
' to the shared set at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_ExcelReport
Partial Public Class DsProCshFo
    Inherits DataSet
    
    Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        Inherits TypedTableBase(Of sp_GenCashProjectionSummaryTotalSumSameDateRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal row As sp_GenCashProjectionSummaryTotalSumSameDateRow)
            ' The row should come from this table's NewRow or
            ' Newsp_GenCashProjectionSummaryTotalSumSameDateRow; DataRowCollection.Add throws if
            ' the row already belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal FundName As String, ByVal qFundCode As String, ByVal StockCurrency As String, ByVal SetDate As Date, ByVal TotalSum As Decimal) As sp_GenCashProjectionSummaryTotalSumSameDateRow
            ' NewRow goes through NewRowFromBuilder below, which is why this cast to the typed row
            ' succeeds.
            Dim rowsp_GenCashProjectionSummaryTotalSumSameDateRow As sp_GenCashProjectionSummaryTotalSumSameDateRow = CType(Me.NewRow,sp_GenCashProjectionSummaryTotalSumSameDateRow)
            ' Values are matched to columns by position, so this order must follow the order in
            ' which InitClass adds the columns: FundName, qFundCode, StockCurrency, SetDate,
            ' TotalSum.
            Dim columnValuesArray() As Object = New Object() {FundName, qFundCode, StockCurrency, SetDate, TotalSum}
            ' The row is still detached here, so the values are only staged; the FundName rule
            ' against DBNull is enforced by the table once the row is added on the next line.
            rowsp_GenCashProjectionSummaryTotalSumSameDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GenCashProjectionSummaryTotalSumSameDateRow)
            Return rowsp_GenCashProjectionSummaryTotalSumSameDateRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the column structure,
            ' but the typed column fields of the copy are still empty, so InitVars must rebind
            ' them before the clone is used.
            Dim cln As sp_GenCashProjectionSummaryTotalSumSameDateDataTable = CType(MyBase.Clone,sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base DataTable operations that need a new instance, such as Clone, call this so they
            ' get the typed subclass rather than a plain DataTable.
            Return New sp_GenCashProjectionSummaryTotalSumSameDateDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so a column that is absent or renamed leaves its field as
            ' Nothing, and the matching Column property then returns Nothing.
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnSetDate = MyBase.Columns("SetDate")
            Me.columnTotalSum = MyBase.Columns("TotalSum")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes their ordinal positions, which the
            ' ItemArray overload of Add relies on.
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnSetDate = New DataColumn("SetDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetDate)
            Me.columnTotalSum = New DataColumn("TotalSum", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSum)
            ' FundName is the only column here that rejects DBNull; the other four accept missing
            ' values.
            Me.columnFundName.AllowDBNull = false
            ' MaxLength values limit string length in characters: for example a three-character
            ' currency code fits StockCurrency, while a four-character value is rejected.
            Me.columnFundName.MaxLength = 350
            Me.columnqFundCode.MaxLength = 15
            Me.columnStockCurrency.MaxLength = 3
            ' TotalSum is read-only, so once a row is part of the table its total cannot be
            ' changed through the column.
            Me.columnTotalSum.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GenCashProjectionSummaryTotalSumSameDateRow() As sp_GenCashProjectionSummaryTotalSumSameDateRow
            ' The new row is detached and counts toward no table until it is passed to
            ' Addsp_GenCashProjectionSummaryTotalSumSameDateRow.
            Return CType(Me.NewRow,sp_GenCashProjectionSummaryTotalSumSameDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, so every row this table creates is the typed row class.
            Return New sp_GenCashProjectionSummaryTotalSumSameDateRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it needs the row class, for example
            ' when building typed row arrays.
            Return GetType(sp_GenCashProjectionSummaryTotalSumSameDateRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the same row and
            ' action; e.Row is cast, so only typed rows are expected here.
            MyBase.OnRowChanged(e)
            ' Subscribers receive the typed row and the DataRowAction, such as Add or Change,
            ' unchanged from the base event.
            RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowChanged(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed, so a handler that throws can stop the change.
            RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowChanging(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this fires the row is in the Deleted state, so reading its current
            ' values throws; handlers need the Original version.
            RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowDeleted(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the row is marked Deleted, so its current values can still be read
            ' here.
            RaiseEvent sp_GenCashProjectionSummaryTotalSumSameDateRowDeleting(Me, New sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent(CType(e.Row,sp_GenCashProjectionSummaryTotalSumSameDateRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GenCashProjectionSummaryTotalSumSameDateRow(ByVal row As sp_GenCashProjectionSummaryTotalSumSameDateRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no delete is
            ' kept for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content allows an inline XML Schema and a DiffGram,
            ' which is how a DataTable is written when used as a serialized value.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            ' The first wildcard allows zero or more XML Schema elements, the inline schema; the
            ' second wildcard needs exactly one DiffGram element, as MaxOccurs stays at its
            ' default of one.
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
            ' The namespace and table type name travel as fixed attributes so a reader of the
            ' schema can identify the typed table and its DataSet.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GenCashProjectionSummaryTotalSumSameDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The owning DataSet's schema is what is registered in xs, so that the complex type
            ' above can be resolved against it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas in the same target namespace, the serialized form of
            ' each is compared byte for byte with this DataSet's schema to avoid adding a
            ' duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and reused as the reference for
                    ' every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so bytes from an earlier, longer
                        ' schema do not linger.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte lengths cannot be identical, so only equal
                        ' lengths go on to the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte; for example two
                            ' 1200-byte schemas that differ at byte 40 leave s1 before the end, so
                            ' they do not count as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched.
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already registered, so the type is
                                ' returned without adding dsSchema again.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new to xs or no registered schema matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetPlacementandProposeDealDataTable
        Inherits TypedTableBase(Of sp_GetPlacementandProposeDealRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Table name is set before InitClass so the columns are created on a table that
            ' already has its final name.
            MyBase.New
            Me.TableName = "sp_GetPlacementandProposeDeal"
            ' BeginInit and EndInit bracket column setup so the table finishes its initialization
            ' only after all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Builds the typed table from an existing table's settings only; columns are not
            ' copied here. table must belong to a DataSet, as each comparison reads table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's, so unchanged values keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object reference.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns from the serialized data, and InitVars then
            ' binds the typed column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshTrnIDColumn() As DataColumn
            Get
                ' Each column property returns a field set by InitClass or InitVars, so it is
                ' Nothing until one of them has run.
                Return Me.columnqCshTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateColumn() As DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityPrincipleColumn() As DataColumn
            Get
                ' The property name is kept as stated, and it must match the column field it
                ' returns when other code refers to it.
                Return Me.columnMaturityPrinciple
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As DataColumn
            Get
                Return Me.columnFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' The date accessors return the columns as bound; their data types come from the column
        ''' definitions, not from these properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshTypeColumn() As DataColumn
            Get
                Return Me.columnqCshType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceBankAccNoColumn() As DataColumn
            Get
                Return Me.columnSourceBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As DataColumn
            Get
                ' The column is returned by reference, so changing its settings, such as
                ' AllowDBNull or ReadOnly, changes the table's own schema.
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                ' As with the other accessors, code that indexes rows by this column needs the
                ' table to be initialized first, or the lookup fails on Nothing.
                Return Me.columnCustodianCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
