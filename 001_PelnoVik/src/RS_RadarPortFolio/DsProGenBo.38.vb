' Declares the typed DataSet's two DataTables, each with one private DataColumn field per result
' column and typed events for row changes. The holding-position table builds its column set and
' constraints in InitClass. Its NewRow path is routed through NewRowFromBuilder, so every row it
' hands out is of the typed row class, and its base row notifications are re-raised as typed
' events. GetTypedTableSchema supplies the XML schema type used when the table is serialized, and
' adds the DataSet's schema to the caller's set only when no byte-identical copy is already
' registered. The journal-entries table exposes its columns, a row count and a typed indexer, and
' has constructors for creating, copying settings from, and deserializing a table. Option Strict
' Off allows implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_RadarPortFolio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
        
        ''' <summary>
        ''' Each column field is assigned in InitClass and holds the column object for one result
        ''' column. Typed access goes through these fields rather than looking columns up by name.
        ''' </summary>
        Private columnHistoryDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnStockName As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnPriceCurr As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnUnGnL As DataColumn
        
        Private columnUnGnLPerc As DataColumn
        
        Private columnExchgRate As DataColumn
        
        Private columnMarketValueSC As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnWAV As DataColumn
        
        Private columnUnGnLSC As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnDenomPrice As DataColumn
        
        ''' <summary>
        ''' These typed events fire from the On* overrides below. Each one runs after the base
        ''' DataTable has raised its own untyped event for the same row.
        ''' </summary>
        Public Event SELDALIX_GenerateEODHoldingPositionRowChanging As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        Public Event SELDALIX_GenerateEODHoldingPositionRowChanged As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        Public Event SELDALIX_GenerateEODHoldingPositionRowDeleting As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        Public Event SELDALIX_GenerateEODHoldingPositionRowDeleted As SELDALIX_GenerateEODHoldingPositionRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal, so index-based reads
            ' depend on it. MappingType.Element makes every column serialize as a child XML
            ' element. PriceCurr, ExchgRate, UnGnLSC and DenomPrice are Double, while the other
            ' amounts are Decimal, so arithmetic that mixes them needs explicit conversion.
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnUnGnL = New DataColumn("UnGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnL)
            Me.columnUnGnLPerc = New DataColumn("UnGnLPerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnLPerc)
            Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnWAV = New DataColumn("WAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAV)
            Me.columnUnGnLSC = New DataColumn("UnGnLSC", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnLSC)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnDenomPrice = New DataColumn("DenomPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenomPrice)
            ' Constraints are applied only after every column exists. A column with AllowDBNull
            ' false rejects DBNull when a row is added or an edit is ended, and that includes a
            ' row whose value was never set.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength limits the string length that can be assigned. For example, a 16-character
            ' value for qFundCode, or "ABCD" for qProductType (limit 3), raises an exception on
            ' assignment.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            ' Once a row belongs to the table, assigning to a ReadOnly column throws. StockName
            ' and the other ReadOnly columns below can therefore be set only while a row is still
            ' detached, or through loading paths that bypass the flag.
            Me.columnStockName.ReadOnly = true
            Me.columnStockName.MaxLength = 200
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            ' The two currency columns are capped at 3 characters but still accept DBNull, unlike
            ' most of the key and amount columns above.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnFundCurrency.MaxLength = 3
            Me.columnMarketValueFC.ReadOnly = true
            Me.columnCostFC.AllowDBNull = false
            Me.columnUnGnL.ReadOnly = true
            Me.columnUnGnLPerc.ReadOnly = true
            Me.columnExchgRate.AllowDBNull = false
            Me.columnMarketValueSC.ReadOnly = true
            Me.columnCostSC.AllowDBNull = false
            Me.columnWAV.ReadOnly = true
            Me.columnUnGnLSC.ReadOnly = true
            Me.columnbranch.MaxLength = 50
            ' ParcelID is both required and length-capped. qFundCode, qStockCode and qProductType
            ' are the other columns here with both rules.
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnDenomPrice.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSELDALIX_GenerateEODHoldingPositionRow() As SELDALIX_GenerateEODHoldingPositionRow
            ' NewRow goes through NewRowFromBuilder, so this cast always succeeds. The returned
            ' row is detached and must be added to Rows before constraints such as AllowDBNull are
            ' enforced.
            Return CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates, including rows created while loading data, is built
            ' here, which is why the casts in the event overrides hold.
            Return New SELDALIX_GenerateEODHoldingPositionRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so the base class can create
            ' correctly typed row arrays.
            Return GetType(SELDALIX_GenerateEODHoldingPositionRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged handlers run before the typed
            ' event. e.Action carries through which change happened.
            MyBase.OnRowChanged(e)
            RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanged(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The same pattern holds for the changing notification. An exception thrown by a
            ' handler here surfaces before the change completes.
            MyBase.OnRowChanging(e)
            RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanging(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Handlers see the row after deletion. Reading current values from a deleted row
            ' throws, so they must use original versions or only the row reference.
            MyBase.OnRowDeleted(e)
            RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleted(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires before the row's state becomes Deleted, so handlers can still read
            ' its current values.
            MyBase.OnRowDeleting(e)
            RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleting(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted. A later adapter update therefore issues no delete for it, unlike calling
            ' row.Delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The returned complex type holds a sequence with two any-wildcards and two fixed
            ' attributes that identify the DataSet namespace and this table's type name.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue acts as unbounded here, so any number of elements from the XML
            ' Schema namespace may appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard requires at least one element, while its maximum is left at
            ' the default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GenerateEODHoldingPositionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schemas are deduplicated by content. If the target namespace is already in the set,
            ' each schema registered under it is serialized and compared byte for byte with this
            ' DataSet's schema, and a match returns without adding a duplicate.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each candidate is rewritten into
                    ' s2 on every pass of the loop.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 keeps bytes from a longer earlier candidate from lingering
                        ' and corrupting the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule out a match at once. Only same-length streams are
                        ' rewound and compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop ends at the first differing byte or at the end of s1. Both
                            ' ReadByte calls advance their streams together.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only if every byte matched. For example, two
                            ' 100-byte streams that differ at index 39 stop with s1.Position at
                            ' 40, so the loop moves on to the next schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally also runs on the early Return above, so both streams are closed
                    ' on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the namespace was absent or no identical schema was found.
            ' The type is returned only after the DataSet schema has been registered.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
        Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
        
        ''' <summary>
        ''' As in the other table, each field caches one column object, and the matching read-only
        ''' property below returns it.
        ''' </summary>
        Private columnOP_PK_ID As DataColumn
        
        Private columnUW_order_no As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnBFECode As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnfund_id As DataColumn
        
        Private columnfund_currency As DataColumn
        
        Private columnnav As DataColumn
        
        Private columnnet_amount As DataColumn
        
        Private columnm_net_amount As DataColumn
        
        Private columnnet_sst_amount As DataColumn
        
        Private columnm_net_sst_amount As DataColumn
        
        Private columnunit As DataColumn
        
        Private columncurrency As DataColumn
        
        Private columncurrency_rate As DataColumn
        
        Private columnm_currency_rate As DataColumn
        
        Private columnremark As DataColumn
        
        Private columntype As DataColumn
        
        Private columnworkflow_code As DataColumn
        
        Private columnref_no As DataColumn
        
        Private columnip_address As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before initialization so the columns are created under the
            ' correct name.
            Me.TableName = "SELDALIX_GetWrapFeeJournalEntries"
            ' BeginInit and EndInit bracket InitClass, so the table's initialization is deferred
            ' and completed in one step at EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Otherwise this table keeps inheriting from whichever DataSet it
            ' later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from the serialization info, and InitVars
            ' then runs before the constructor returns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OP_PK_IDColumn() As DataColumn
            Get
                ' Each column property returns the cached field, so callers get the same
                ' DataColumn instance that the rows use.
                Return Me.columnOP_PK_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UW_order_noColumn() As DataColumn
            Get
                Return Me.columnUW_order_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BFECodeColumn() As DataColumn
            Get
                Return Me.columnBFECode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property branchColumn() As DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fund_currencyColumn() As DataColumn
            Get
                Return Me.columnfund_currency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property navColumn() As DataColumn
            Get
                Return Me.columnnav
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property net_amountColumn() As DataColumn
            Get
                Return Me.columnnet_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property m_net_amountColumn() As DataColumn
            Get
                Return Me.columnm_net_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property net_sst_amountColumn() As DataColumn
            Get
                Return Me.columnnet_sst_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property m_net_sst_amountColumn() As DataColumn
            Get
                Return Me.columnm_net_sst_amount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property unitColumn() As DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property currency_rateColumn() As DataColumn
            Get
                Return Me.columncurrency_rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property m_currency_rateColumn() As DataColumn
            Get
                Return Me.columnm_currency_rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property typeColumn() As DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property workflow_codeColumn() As DataColumn
            Get
                Return Me.columnworkflow_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ref_noColumn() As DataColumn
            Get
                Return Me.columnref_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ip_addressColumn() As DataColumn
            Get
                Return Me.columnip_address
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so Count can
                ' exceed the number of live rows. Browsable(false) hides this property from
                ' designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetWrapFeeJournalEntriesRow
            Get
                ' Indexes run from 0 to Count - 1. With 3 rows, Item(3) throws from the underlying
                ' Rows lookup. Rows in the Deleted state are still returned.
                Return CType(Me.Rows(index),SELDALIX_GetWrapFeeJournalEntriesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are the typed counterparts of the base row events, one each for changing, changed,
        ''' deleting and deleted, with handlers receiving the typed row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanging As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanged As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleting As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleted As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
