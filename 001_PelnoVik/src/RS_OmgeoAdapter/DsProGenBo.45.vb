' Defines typed ADO.NET tables for the DsProGenBo data set: a position-history table for interest
' rate swap holdings by stock, with a fixed column layout and key, and a CheckRecordCount table
' with no columns. For each table, InitClass builds the schema once inside BeginInit/EndInit, and
' NewRow is routed through NewRowFromBuilder so every created row is the table's typed row class.
' The overridden row notifications call the base DataTable first and then re-raise typed events.
' GetTypedTableSchema describes a table for XML serialization and adds the data set's schema to
' the caller's XmlSchemaSet only when no byte-identical schema is already present. Clone and the
' deserialization constructor rely on InitVars to re-bind column fields after the base class
' rebuilds the columns.
Imports System.Runtime.Serialization

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, so their positions in ItemArray follow it, for
            ' example qMasterFlag at index 0 and HistoryDate at index 1. Each column is mapped as
            ' an XML element, so it is written as a child element when the table is serialized.
            ' The columnXxx fields keep references to the columns so later code can reach them
            ' without a name lookup.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            ' UTFlag is stored as Short, not Integer, so assigned values must fit in 16 bits.
            Me.columnUTFlag = New DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            ' Frequency, DayCountBasis, FixedRate, WSPrice, ValCode, FloatIndex, SecFixedRate,
            ' SecFloatIndex, SecondPrincipal, DerType and SwapExRate are never given AllowDBNull =
            ' false below, so they are the only columns here that may hold DBNull.
            Me.columnFrequency = New DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnFixedRate = New DataColumn("FixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnFloatIndex = New DataColumn("FloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatIndex)
            Me.columnSecFixedRate = New DataColumn("SecFixedRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFixedRate)
            Me.columnSecFloatIndex = New DataColumn("SecFloatIndex", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFloatIndex)
            Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            Me.columnDerType = New DataColumn("DerType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerType)
            Me.columnSwapExRate = New DataColumn("SwapExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwapExRate)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            ' The final True makes this unique constraint the table's primary key on (qMasterFlag,
            ' HistoryDate, qMasterID). A row that repeats all three values of an existing row is
            ' rejected while constraints are enforced, but rows that differ in any one part, such
            ' as flag 1 versus flag 0 with the same date and ID, can both exist. Rows.Find then
            ' takes the three values in this order.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            ' With AllowDBNull false, adding a row that still holds DBNull in this column fails.
            ' Because a new row's columns start out as DBNull, callers must set every required
            ' column before adding the row.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            ' MaxLength limits string length, and assigning a longer value raises an error. For
            ' example, a 51-character ParcelID is rejected and a 50-character one is accepted.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status may hold at most one character and cannot be null.
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            ' ValCode, FloatIndex, SecFloatIndex and DerType have length limits but remain
            ' nullable, so DBNull passes while a value that is too long is rejected.
            Me.columnValCode.MaxLength = 50
            Me.columnFloatIndex.MaxLength = 15
            Me.columnSecFloatIndex.MaxLength = 15
            Me.columnDerType.MaxLength = 3
            Me.columnStockCurrency.AllowDBNull = false
            ' StockCurrency is both required and limited to three characters.
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            ' NewRow goes through NewRowFromBuilder, which builds the typed row, so this cast
            ' succeeds. The returned row is detached and is not part of the table until it is
            ' added.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override is what makes every row the base DataTable creates an instance of the
            ' typed row class, including rows created during loading and merging.
            Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so that typed arrays of rows are
            ' created with this class.
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event. e.Action reports whether the row was added, changed, committed or
            ' rolled back.
            MyBase.OnRowChanged(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is applied, so handlers see the row's values as they were
            ' before the change. An exception thrown here reaches the code that made the change.
            MyBase.OnRowChanging(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers must read its values
            ' through DataRowVersion.Original, because reading current values fails.
            MyBase.OnRowDeleted(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so the row's current values can still be
            ' read here.
            MyBase.OnRowDeleting(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            ' Rows.Remove detaches the row completely rather than marking it Deleted. No deletion
            ' is therefore recorded for a later update, unlike row.Delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type used to serialize this table. It is a sequence of any
            ' number of elements from the XML Schema namespace followed by one required element
            ' from the diffgram namespace. Both use lax validation, and fixed attributes carry the
            ' data set namespace and the table type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway data set is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum, so together with MinOccurs 0 this
            ' part may appear zero or more times.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs makes exactly one diffgram element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal must match the class name. Renaming the class without updating it
            ' leaves the schema naming a table type that does not exist.
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The existing schemas need to be compared only when the set already holds a schema
            ' with the same target namespace. Otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written to s1 once. Each candidate schema is then
                    ' written to s2, and s2 is truncated to zero length each time so that bytes
                    ' from an earlier candidate cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte-by-byte
                        ' comparison runs only when the two lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step, one byte at a time, and the loop ends
                            ' at the first differing byte or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means no difference was found. The method
                            ' then returns without adding the schema a second time, and the
                            ' Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop and any exception raised while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched byte for byte,
            ' so the data set schema is added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CheckRecordCountDataTable
        Inherits TypedTableBase(Of CheckRecordCountRow)
        
        ''' <summary>
        ''' CheckRecordCount is a typed table with no columns. Its InitClass and InitVars are empty,
        ''' so its rows carry no values of their own. BeginInit and EndInit bracket InitClass so
        ''' that any columns and constraints defined there are set up as one step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckRecordCount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
            ' Namespace are copied only when they differ from the owning data set, so values that
            ' match keep following the data set. The source table must belong to a DataSet,
            ' because its DataSet property is read here.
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
            ' The base constructor restores the table from serialized data. InitVars then re-binds
            ' column fields, which does nothing here because the table has no columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckRecordCountRow
            Get
                ' An index outside 0 to Count - 1 raises an error from the Rows collection rather
                ' than returning Nothing.
                Return CType(Me.Rows(index),CheckRecordCountRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised alongside the base row notifications, passing the row as a
        ''' CheckRecordCountRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowChanging As CheckRecordCountRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowChanged As CheckRecordCountRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowDeleting As CheckRecordCountRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowDeleted As CheckRecordCountRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCheckRecordCountRow(ByVal row As CheckRecordCountRow)
            ' The row must come from this table's NewRow and must not already be added. A row from
            ' another table or a row already in the collection is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCheckRecordCountRow() As CheckRecordCountRow
            Dim rowCheckRecordCountRow As CheckRecordCountRow = CType(Me.NewRow,CheckRecordCountRow)
            ' New Object(-1) {} is an empty array, which matches the table's zero columns.
            ' Assigning it leaves the row unchanged before the row is added and returned.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowCheckRecordCountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckRecordCountRow)
            Return rowCheckRecordCountRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates the copy through CreateInstance, so it is a
            ' CheckRecordCountDataTable and the cast succeeds. InitVars then re-binds column
            ' fields on the copy.
            Dim cln As CheckRecordCountDataTable = CType(MyBase.Clone,CheckRecordCountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning the typed class is what lets Clone and other base operations that create
            ' new tables produce this type rather than a plain DataTable.
            Return New CheckRecordCountDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCheckRecordCountRow() As CheckRecordCountRow
            ' Returns a detached row that must be passed to AddCheckRecordCountRow before it
            ' becomes part of the table.
            Return CType(Me.NewRow,CheckRecordCountRow)
        End Function
        
    End Class
    
End Class
End Namespace
