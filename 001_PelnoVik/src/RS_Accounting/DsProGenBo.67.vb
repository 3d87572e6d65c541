' Defines part of two strongly typed tables nested in the DsProGenBo dataset, each holding rows of
' its own typed row class. For the holding-position table, it builds the column schema and
' constraints, makes the table create typed rows, re-raises the base row events as typed events,
' and supplies the XML schema type used when the table is serialized on its own. For the wrap-fee
' journal table, it covers construction, copying settings from an existing table, rebuilding after
' deserialization, column accessors, a row count and a typed indexer. Callers work through the
' typed members, which always cast rows to the matching row class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
            
            ''' <summary>
            ''' Builds the table's columns and their rules in a fixed order, which is also the order
            ''' the columns get in the Columns collection and in serialized output. Every column is
            ''' added first and configured after, so the constraints below apply to columns that are
            ''' already attached to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so DataSet XML writes it as a child
                ' element rather than an attribute, and no default value is given, so unset
                ' nullable columns hold DBNull.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' PriceCurr, ExchgRate, UnGnLSC and DenomPrice are Double while the other amount
                ' columns are Decimal, so code that combines them, such as CostSC with UnGnLSC,
                ' must convert one side explicitly.
                Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnUnGnLPerc = New Global.System.Data.DataColumn("UnGnLPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnLPerc)
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnWAV = New Global.System.Data.DataColumn("WAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWAV)
                Me.columnUnGnLSC = New Global.System.Data.DataColumn("UnGnLSC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnLSC)
                Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnDenomPrice = New Global.System.Data.DataColumn("DenomPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDenomPrice)
                ' Columns set to AllowDBNull = False reject DBNull: adding or finishing an edit on
                ' a row that leaves HistoryDate, qFundCode, qStockCode, qProductType,
                ' PurchaseDate, UnitFaceValue, PriceCurr, CostFC, ExchgRate, CostSC or ParcelID
                ' null raises NoNullAllowedException. Columns not listed keep the default of
                ' allowing nulls.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits string values; assigning a longer string throws. For example,
                ' qProductType allows 3 characters, so "ABC" is accepted and "ABCD" is rejected,
                ' and the same 3-character limit applies to StockCurrency and FundCurrency.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' ReadOnly columns (StockName, MarketValueFC, UnGnL, UnGnLPerc, MarketValueSC,
                ' WAV, UnGnLSC, DenomPrice) can be given values before a row is added, but
                ' assigning to them on a row already in the table throws ReadOnlyException.
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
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
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnDenomPrice.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row of the typed class with the table's schema; the caller must
            ''' fill the non-null columns and add it to Rows before it takes part in the table. The
            ''' cast holds because NewRow builds rows through NewRowFromBuilder below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GenerateEODHoldingPositionRow() As SELDALIX_GenerateEODHoldingPositionRow
                Return CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override makes every row created by the table, including rows loaded by
                ' Fill or Load, an SELDALIX_GenerateEODHoldingPositionRow. The casts in the row
                ' events depend on that.
                Return New SELDALIX_GenerateEODHoldingPositionRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when creating row
            ''' arrays and typed collections, so it must name the same class that NewRowFromBuilder
            ''' constructs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            ''' <summary>
            ''' Each of the four row-event overrides calls the base first, so handlers on the plain
            ''' DataTable events run before handlers on the typed event, and both see the same row
            ''' and DataRowAction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' RowChanged fires after the change is applied, while RowChanging in the next
                ' override fires before it and can be used to throw and cancel the change.
                RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanged(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanging(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The deleting and deleted overrides follow the same pattern; in the Deleted handler
            ''' the row is already in the Deleted state, so reading its current column values throws
            ''' and handlers should read DataRowVersion.Original instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleted(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleting(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so a
            ''' later adapter update issues no delete for it; call Delete on the row when the
            ''' removal must reach the database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table when it is serialized on its own, named
            ''' by the XmlSchemaProvider pattern. It returns a complex type made of a sequence of
            ''' two wildcards and two fixed attributes, and as a side effect registers the dataset's
            ''' schema in xs unless a byte-matching schema for the same target namespace is already
            ''' there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema; no data from any caller's dataset is involved.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace with lax validation, leaving room for an inline schema before the
                ' data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' with the default maximum of one, again validated laxly, which matches a DataSet
                ' diffgram following the schema.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which dataset namespace
                ' and which typed table class the content belongs to, so a reader can rebuild the
                ' right table type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GenerateEODHoldingPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Nothing is added to xs until the check below finds no existing schema with the
                ' same target namespace whose serialized bytes compare equal.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for the target namespace, the comparison is skipped and
                ' the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once; each candidate is written to
                        ' s2, which is truncated with SetLength(0) first so bytes from an earlier
                        ' candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Bytes are compared only when both streams have the same length,
                            ' since a length difference already rules out a match; both positions
                            ' are rewound because writing left them at the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per pass and stops at
                                ' the end of s1 or at the first pair of bytes that differ; the
                                ' body is empty because ReadByte advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 ends the method early and returns the
                                ' type without calling xs.Add; otherwise the next schema in the
                                ' namespace is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them compared equal,
                ' so the dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' The parameterless constructor names the table and runs InitClass between BeginInit
            ''' and EndInit, so the table is marked as initializing until setup is finished.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GetWrapFeeJournalEntries"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. The table passed in must belong to a DataSet, because its DataSet is read for
            ''' every comparison and a null DataSet would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset, so settings the table merely inherited from its dataset stay
                ' inherited here as well.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two CultureInfo objects with the same
                ' culture name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' dataset-level value to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is read back: MyBase.New restores the table from info
            ''' first, and only then is InitVars called, so it runs against a table that has already
            ''' been restored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the DataColumn object itself rather than a row value,
            ''' for use in Select and Compute expressions, in indexing a row by column, or in
            ''' binding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOP_PK_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UW_order_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUW_order_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_currencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_currency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnav
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnet_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_net_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_net_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_sst_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnet_sst_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_net_sst_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_net_sst_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currency_rateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncurrency_rate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_currency_rateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_currency_rate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property remarkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnremark
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columntype
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property workflow_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnworkflow_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ref_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnref_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ip_addressColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnip_address
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from property grids and designers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so it can
                    ' exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Index is zero-based over Rows in their current order; an index below zero or at or
            ''' above Count throws IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetWrapFeeJournalEntriesRow
                Get
                    ' The cast to the typed row class assumes every row in Rows was created by
                    ' this table's typed row class.
                    Return CType(Me.Rows(index),SELDALIX_GetWrapFeeJournalEntriesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers on this typed event and on the Changed event below receive the row already
            ''' cast to SELDALIX_GetWrapFeeJournalEntriesRow, so they need no cast of their own.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanging As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanged As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
