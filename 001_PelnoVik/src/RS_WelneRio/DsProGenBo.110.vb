' Defines two typed tables inside the DsProGenBo DataSet: one for end-of-day holding position rows
' and one for wrap fee journal entries. For the holding position table, InitClass adds 22 columns
' in a fixed order and then sets their null, length and read-only rules. The row-factory overrides
' make every row the typed row class, and the row-event overrides pass each change on as a typed
' event after the base event has run. GetTypedTableSchema supplies the XML schema type used when
' the table is serialized, and adds the DataSet schema to the caller's schema set only when an
' identical copy is not already there. The journal entry table holds one DataColumn field per
' column, exposes each through a property, and offers row access by position and row-change
' events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
            Inherits TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
            
            ''' <summary>
            ''' Columns are added before any constraint is set. The order of the Add calls fixes
            ''' each column's ordinal: HistoryDate is 0 and DenomPrice is 21. MappingType.Element
            ''' makes each column serialize as a child element, and the Nothing expression means
            ''' each column stores values rather than computing them.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' PriceCurr is a Double while the amount columns beside it are Decimal. ExchgRate,
                ' UnGnLSC and DenomPrice are also Double, so arithmetic that mixes them with the
                ' Decimal columns must convert one side.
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
                ' AllowDBNull false means a new row still holding DBNull in HistoryDate,
                ' qFundCode, qStockCode, qProductType, PurchaseDate, UnitFaceValue, PriceCurr,
                ' CostFC, ExchgRate, CostSC or ParcelID is rejected with NoNullAllowedException
                ' when it is added. Callers must therefore set these columns before Rows.Add.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength applies to values stored in a row of this table. A 16-character
                ' qFundCode is rejected with an ArgumentException, while 15 characters fit.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' A read-only column refuses edits to a row that already belongs to the table. Its
                ' value has to be set while the row is still detached, or come from loading data.
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                ' The two currency columns accept DBNull but are limited to three characters when
                ' a value is given.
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
            ''' Cast is valid because NewRow goes through NewRowFromBuilder below. The returned row
            ''' is detached, so it is neither counted nor checked against the constraints until it
            ''' is passed to Rows.Add.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GenerateEODHoldingPositionRow() As SELDALIX_GenerateEODHoldingPositionRow
                Return CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            ''' <summary>
            ''' Base table calls this factory for every row it creates. Returning the typed class
            ''' here is what makes the casts in NewSELDALIX_GenerateEODHoldingPositionRow and the
            ''' event overrides succeed.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SELDALIX_GenerateEODHoldingPositionRow(builder)
            End Function
            
            ''' <summary>
            ''' Base table uses this type when it allocates arrays of rows, so those arrays hold the
            ''' typed row class and not plain DataRow.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            ''' <summary>
            ''' Base event fires first, so plain RowChanged listeners run before typed subscribers.
            ''' The Nothing check skips building the typed event args when nobody has subscribed.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanged(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the edit is committed. An exception thrown by a typed handler propagates
            ''' out of the edit, just as it would from the base RowChanging event.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanging(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is in the Deleted state. Handlers reading its values must ask
            ''' for the Original version, because current values can no longer be read.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleted(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row's values are still readable, which makes it the place to
            ''' inspect a row that is about to be deleted.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleting(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ''' delete is left for a later update to send. Passing a row that is not in this table
            ''' raises ArgumentException.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table as a sequence of two lax wildcards. The first
            ''' allows any number of elements from the XML Schema namespace, for an inline schema.
            ''' The second requires exactly one element from the diffgram namespace, for the data.
            ''' Fixed namespace and tableTypeName attributes tell a reader which DataSet and table
            ''' type to rebuild.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                ' A new DsProGenBo is created here only to read its Namespace and serializable
                ' schema. The returned type does not refer to it.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue expresses an unbounded count, so the
                ' inline schema part may be absent or repeated.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with the default MaxOccurs of 1, makes the diffgram part appear
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GenerateEODHoldingPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If no schema for this namespace is in the set yet, comparison is skipped and the
                ' schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' DataSet schema is written to s1 once. Each candidate already in the set
                        ' for the same namespace is then written to s2 and compared with it byte
                        ' for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for each candidate, so
                            ' leftover bytes from a longer earlier schema never take part in the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of different length cannot match, so only equal-length
                            ' streams are read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Loop stops at the end of s1 or at the first differing byte. For
                                ' two 500-byte schemas that differ at index 120, ReadByte has
                                ' already moved s1 to position 121, so the end test below fails
                                ' and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already in the set, so the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte. In
                ' the second case the set ends up holding more than one schema for the same target
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' Each field holds one column of the table and is returned unchanged by the matching
            ''' Column property. No constructor shown here assigns them directly.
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
            
            ''' <summary>
            ''' TableName is set before InitClass runs. BeginInit and EndInit bracket InitClass so
            ''' the table defers its initialization work until every column has been added.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GetWrapFeeJournalEntries"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table without copying its columns or rows, and does
            ''' not call InitClass. CaseSensitive, Locale and Namespace are assigned only when they
            ''' differ from the source DataSet's values, so in the usual case the new table keeps
            ''' following its DataSet rather than pinning a value. Locales are compared by their
            ''' culture names.
            ''' </summary>
            <DebuggerNonUserCode(),  _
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
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Base constructor restores the table from the serialized data before InitVars runs.
            ''' InitClass is not called here, so no second set of columns is added on top of the
            ''' restored ones.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column properties let callers index rows or build expressions by DataColumn object
            ''' instead of by name string, so a typo in a column name shows up at compile time.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As DataColumn
                Get
                    Return Me.columnOP_PK_ID
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UW_order_noColumn() As DataColumn
                Get
                    Return Me.columnUW_order_no
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_currencyColumn() As DataColumn
                Get
                    Return Me.columnfund_currency
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As DataColumn
                Get
                    Return Me.columnnav
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_amountColumn() As DataColumn
                Get
                    Return Me.columnnet_amount
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_net_amountColumn() As DataColumn
                Get
                    Return Me.columnm_net_amount
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_sst_amountColumn() As DataColumn
                Get
                    Return Me.columnnet_sst_amount
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_net_sst_amountColumn() As DataColumn
                Get
                    Return Me.columnm_net_sst_amount
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currency_rateColumn() As DataColumn
                Get
                    Return Me.columncurrency_rate
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_currency_rateColumn() As DataColumn
                Get
                    Return Me.columnm_currency_rate
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property remarkColumn() As DataColumn
                Get
                    Return Me.columnremark
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property typeColumn() As DataColumn
                Get
                    Return Me.columntype
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property workflow_codeColumn() As DataColumn
                Get
                    Return Me.columnworkflow_code
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ref_noColumn() As DataColumn
                Get
                    Return Me.columnref_no
                End Get
            End Property
            
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ip_addressColumn() As DataColumn
                Get
                    Return Me.columnip_address
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. Browsable false keeps it out of designer property grids.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes the table by zero-based row position, so table(0) returns the first row. An
            ''' index outside 0 to Count - 1 raises IndexOutOfRangeException from the row
            ''' collection.
            ''' </summary>
            <DebuggerNonUserCode(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetWrapFeeJournalEntriesRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GetWrapFeeJournalEntriesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging and RowChanged events: Changing fires
            ''' before an edit is applied and Changed after it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanging As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowChanged As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
