' Defines typed DataTable classes nested in the DsProGenBo DataSet: each table keeps its
' DataColumn objects in fields, builds and constrains them, produces rows of its own row class,
' and forwards row events to typed subscribers. For the first table, InitClass creates the columns
' in a fixed order and then applies null, length and read-only rules. The row factories and
' NewRowFromBuilder make every row the typed row class, which the casts elsewhere rely on.
' GetTypedTableSchema describes a table for XML serialization and adds the DataSet schema to a
' shared schema set unless an identical one is already there. The second table exposes its columns
' through read-only properties and gives typed, indexed access to Rows. With Option Strict Off,
' implicit narrowing conversions compile here, so type mismatches show up at run time rather than
' at build time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
            Inherits TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
            
            ''' <summary>
            ''' Each column is held in a field so that accessors reach it without a name lookup. The
            ''' field stays Nothing until InitClass assigns it.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            ''' <summary>
            ''' UnitFaceValue is Decimal, but PriceCurr, ExchgRate, UnGnLSC and DenomPrice are
            ''' Double, so any arithmetic that mixes these columns crosses between Decimal and
            ''' Double.
            ''' </summary>
            Private columnUnitFaceValue As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnFundCurrency As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnUnGnL As DataColumn
            
            Private columnUnGnLPerc As DataColumn
            
            ''' <summary>
            ''' ExchgRate is a Double column that cannot be null; InitClass sets AllowDBNull to
            ''' false for it.
            ''' </summary>
            Private columnExchgRate As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnWAV As DataColumn
            
            ''' <summary>
            ''' UnGnLSC is a Double, while UnGnL, UnGnLPerc and the other value columns are Decimal.
            ''' </summary>
            Private columnUnGnLSC As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnParcelID As DataColumn
            
            ''' <summary>
            ''' DenomPrice is the last of the 22 column fields and becomes the column at ordinal 21.
            ''' </summary>
            Private columnDenomPrice As DataColumn
            
            ''' <summary>
            ''' Creates all 22 columns first, then sets their constraints. Each constructor call
            ''' passes Nothing as the expression, so every column stores values rather than
            ''' computing them, and Element mapping writes each value as a child element in XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls fixes each column's ordinal: HistoryDate is 0,
                ' qFundCode is 1, and so on up to DenomPrice at 21. Code that reads values by
                ' index depends on this order.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqProductType)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnStockName)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnPurchaseDate)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnUnitFaceValue)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnPriceCurr)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnStockCurrency)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnFundCurrency)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnCostFC)
                Me.columnUnGnL = New DataColumn("UnGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnUnGnL)
                Me.columnUnGnLPerc = New DataColumn("UnGnLPerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnUnGnLPerc)
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnExchgRate)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnMarketValueSC)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnCostSC)
                Me.columnWAV = New DataColumn("WAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnWAV)
                Me.columnUnGnLSC = New DataColumn("UnGnLSC", GetType(Double), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnUnGnLSC)
                Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnbranch)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnParcelID)
                Me.columnDenomPrice = New DataColumn("DenomPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnDenomPrice)
                ' Constraints are applied only after every column exists. AllowDBNull false means
                ' a row that leaves HistoryDate as DBNull is rejected with NoNullAllowedException
                ' when it is added or committed.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' A string value longer than 15 characters is rejected for qFundCode. For example,
                ' a 16-character code fails when it is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                ' qStockCode is non-null and may be up to 50 characters long.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                ' qProductType is non-null and limited to 3 characters.
                Me.columnqProductType.MaxLength = 3
                ' StockName is read-only but still nullable, and its length limit of 200 still
                ' applies to any value it receives.
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                ' PurchaseDate, UnitFaceValue and PriceCurr are all required. Together with the
                ' others marked here, 11 of the 22 columns refuse DBNull.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                ' Neither currency column gets an AllowDBNull setting, so both keep the default of
                ' accepting DBNull. Any value they hold is capped at 3 characters.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnFundCurrency.MaxLength = 3
                ' Read-only columns are MarketValueFC, UnGnL, UnGnLPerc, MarketValueSC, WAV,
                ' UnGnLSC, StockName and DenomPrice. Changing one of these on a row that already
                ' belongs to the table raises ReadOnlyException.
                Me.columnMarketValueFC.ReadOnly = true
                ' CostFC and CostSC must be present, while their neighbouring market-value columns
                ' are read-only and nullable.
                Me.columnCostFC.AllowDBNull = false
                Me.columnUnGnL.ReadOnly = true
                Me.columnUnGnLPerc.ReadOnly = true
                Me.columnExchgRate.AllowDBNull = false
                Me.columnMarketValueSC.ReadOnly = true
                Me.columnCostSC.AllowDBNull = false
                Me.columnWAV.ReadOnly = true
                Me.columnUnGnLSC.ReadOnly = true
                ' branch is nullable and capped at 50 characters.
                Me.columnbranch.MaxLength = 50
                ' ParcelID is one of only four non-null string columns; the others are qFundCode,
                ' qStockCode and qProductType.
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnDenomPrice.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row. It is not part of Rows until it is added, so null and
            ''' length checks that run on add do not affect it yet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewSELDALIX_GenerateEODHoldingPositionRow() As SELDALIX_GenerateEODHoldingPositionRow
                ' The cast succeeds because NewRow builds rows through the NewRowFromBuilder
                ' override below, which creates the typed row class.
                Return CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This is the single point where the base table gets concrete rows. Removing it
                ' would make NewRow return a plain DataRow, and the casts in this class would
                ' fail.
                Return New SELDALIX_GenerateEODHoldingPositionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, so rows and row arrays it creates
                ' match what NewRowFromBuilder produces.
                Return GetType(SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            ''' <summary>
            ''' Fires after a row change completes. Base-class RowChanged handlers run first, then
            ''' the typed event receives the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing when there are no subscribers. Checking it
                ' first avoids building event arguments that nobody would receive.
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row and e.Action is passed through unchanged, so
                    ' subscribers see the same action the base event carried.
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanged(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied. The base call comes first so that untyped
                ' RowChanging handlers are notified before typed ones.
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanging(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs, the row is in the Deleted state. A handler that reads its
                ' current values gets DeletedRowInaccessibleException and must use original
                ' versions instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleted(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row still holds its values, so this is the point where a handler
                ' can inspect data about to be deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleting(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
                ' Rows.Remove takes the row out of the collection outright instead of marking it
                ' Deleted the way row.Delete does. As a result, no deleted row remains for a later
                ' update pass to see.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table. It also
            ''' registers the DataSet's schema in the shared set xs, unless a byte-identical schema
            ''' with the same target namespace is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any elements from the XML Schema namespace, processed
                ' laxly, so an inline schema can precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Setting MaxOccurs to Decimal.MaxValue is how the schema object model writes
                ' maxOccurs as unbounded, and MinOccurs 0 makes the element optional.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the DiffGram namespace,
                ' which is where the table's row data travels.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the type to the DataSet's namespace, so a
                ' reader can match the table to its DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName lets a reader identify which typed table class the XML
                ' belongs to.
                attribute2.FixedValue = "SELDALIX_GenerateEODHoldingPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The sequence is attached to the type before this point, so the type is complete
                ' whichever return path is taken below.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison only happens when xs already holds schemas under the same target
                ' namespace. Otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        ' A target namespace can hold several schemas, so each one is serialized
                        ' in turn and compared against s1.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from the previous
                            ' candidate out of the comparison. Without it, the lengths would grow
                            ' from one schema to the next.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first as a quick filter, since schemas of
                            ' different sizes cannot match byte for byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte at a time, and the loop
                                ' stops at the end of s1 or at the first differing pair. For
                                ' example, with two 500-byte streams that differ at byte 120,
                                ' s1.Position ends at 121, so the test below fails and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. In that case the
                                ' type is returned without adding a duplicate schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no target-namespace entry exists or no candidate matched,
                ' so the DataSet schema joins xs before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' Holds the 21 column objects of the second table. The branch field below is a
            ''' separate DataColumn from the first table's branch column, because a column can
            ''' belong to only one table.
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
            
            ''' <summary>
            ''' m_net_amount, m_net_sst_amount and m_currency_rate are separate columns from
            ''' net_amount, net_sst_amount and currency_rate, each with its own field and accessor.
            ''' </summary>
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
            
            ''' <summary>
            ''' Sets the table name before initialization. BeginInit and EndInit bracket InitClass,
            ''' so the table is in its initializing state while columns are set up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GetWrapFeeJournalEntries"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. This table's own columns are not
            ''' copied here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps inheriting them, which
                ' also means the source table must belong to a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two culture
                ' objects with the same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, even when they match the defaults.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table and its columns from serialized data.
            ''' InitVars runs instead of InitClass, so no new columns are created on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored column handle. It is Nothing if read before the table's columns
            ''' have been assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' Count mirrors Rows.Count. Browsable false keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based and passed straight to Rows, so an out-of-range index fails
            ''' there. The result is cast to the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetWrapFeeJournalEntriesRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GetWrapFeeJournalEntriesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change in this table is applied, and carries the typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanging As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change in this table has been applied, with the same typed row
            ''' and action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanged As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
