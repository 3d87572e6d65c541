' Defines two typed tables nested in the DsProBndBo DataSet that hold the result rows of
' sp_GetBndMstFundView and sp_GetBndMstStockView. The fund-view table builds its columns and their
' constraints in InitClass, creates and removes rows through typed wrappers, and turns each base
' row change or delete notification into a typed event, raised only when a handler is attached.
' Its shared GetTypedTableSchema describes the table for XML serialization and adds the dataset
' schema to the caller's schema set unless its byte comparison finds a matching copy already
' there. The stock-view table declares its column fields and typed accessors. Its default
' constructor sets the table name and then calls BeginInit, InitClass and EndInit in that order,
' while its Friend constructor copies settings from an existing table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_RadarReport
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class sp_GetBndMstFundViewDataTable
        Inherits TypedTableBase(Of sp_GetBndMstFundViewRow)
        
        ''' <summary>
        ''' Creates each column with its name and CLR type and adds it to the base Columns
        ''' collection. The order of the Add calls fixes each column's ordinal, so moving a line
        ''' changes the index at which every later value is stored in a row. Null, length and
        ''' read-only rules are applied only after all columns exist, in the block that starts with
        ''' MaturityDate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MaturityDate is typed as DateTime, and below it is marked non-null. A row that has
            ' no maturity date cannot be stored in this table.
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            ' MarketValueFC and Price are Double, while the cost, gain and interest columns are
            ' Decimal. With Option Strict Off, arithmetic that mixes them compiles without an
            ' explicit conversion, and the Double side limits precision.
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnAvgCost = New DataColumn("AvgCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCost)
            Me.columnAvgCostSC = New DataColumn("AvgCostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCostSC)
            ' Both sector columns are Int16, so a sector value outside -32768 to 32767 cannot be
            ' stored and fails on assignment.
            Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnqIntSector = New DataColumn("qIntSector", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnPrice = New DataColumn("Price", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnUnGnL = New DataColumn("UnGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnGnL)
            ' TTrade and Tenor are Int32 counts, unlike the Int16 sector codes above.
            Me.columnTTrade = New DataColumn("TTrade", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTrade)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnValueYTM = New DataColumn("ValueYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            ' qMasterID is a string key, limited below to 26 characters and forbidden from being
            ' null.
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnTenor = New DataColumn("Tenor", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenor)
            Me.columnPVBP = New DataColumn("PVBP", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBP)
            Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreation)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnSectorName = New DataColumn("SectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorName)
            ' MaturityDate, qStockCode, PurchaseYTM, ValueYTM, qMasterID and PurchaseDate reject
            ' DBNull. Adding a row to the table while any of these is null throws
            ' NoNullAllowedException.
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            ' String limits are enforced on assignment. For example, a 51-character qStockCode is
            ' rejected with an ArgumentException rather than being truncated.
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.MaxLength = 200
            ' Once a row belongs to the table, assigning a new value to any of these read-only
            ' columns throws ReadOnlyException. Their values have to come in when the row is first
            ' filled or loaded.
            Me.columnUnitFaceValue.ReadOnly = true
            Me.columnMarketValueFC.ReadOnly = true
            Me.columnCostFC.ReadOnly = true
            Me.columnCostSC.ReadOnly = true
            Me.columnAvgCost.ReadOnly = true
            Me.columnAvgCostSC.ReadOnly = true
            Me.columnPrice.ReadOnly = true
            Me.columnUnGnL.ReadOnly = true
            Me.columnTTrade.ReadOnly = true
            ' qAssetClass accepts at most 10 characters.
            Me.columnqAssetClass.MaxLength = 10
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnAccruedInterest.ReadOnly = true
            Me.columnqMasterID.AllowDBNull = false
            ' qMasterID accepts at most 26 characters, so a 27-character ID is rejected.
            Me.columnqMasterID.MaxLength = 26
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnTenor.ReadOnly = true
            Me.columnPVBP.ReadOnly = true
            Me.columnAmortAccreation.ReadOnly = true
            ' StockCurrency holds at most 3 characters. A 4-character value such as "ABCD" is
            ' refused.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnSectorName.MaxLength = 150
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that follows this table's schema. The caller must add it to Rows
        ''' before the non-null rules are checked or the row is counted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetBndMstFundViewRow() As sp_GetBndMstFundViewRow
            ' The cast succeeds because NewRow builds the row through the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,sp_GetBndMstFundViewRow)
        End Function
        
        ''' <summary>
        ''' Makes the base table create rows of the typed class, which the casts in this class
        ''' depend on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_GetBndMstFundViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so rows built from arrays or from loading
        ''' are of the typed kind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_GetBndMstFundViewRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged event run before the typed
        ''' event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The backing event field is Nothing while no handler is subscribed. The check
            ' therefore skips building the typed event arguments when no one is listening.
            If (Not (Me.sp_GetBndMstFundViewRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetBndMstFundViewRowChanged(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, after the base notification, with the same action
        ''' value passed through unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetBndMstFundViewRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetBndMstFundViewRowChanging(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other notifications: base notification first, then the
        ''' typed event only if it has subscribers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetBndMstFundViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetBndMstFundViewRowDeleted(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is deleted. Base handlers run first, then the typed handlers receive
        ''' the row cast to its typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetBndMstFundViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetBndMstFundViewRowDeleting(Me, New sp_GetBndMstFundViewRowChangeEvent(CType(e.Row,sp_GetBndMstFundViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it deleted.
        ''' No pending delete is left behind for a later update to send.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetBndMstFundViewRow(ByVal row As sp_GetBndMstFundViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes this table to XML serialization as a complex type. That type has a sequence of
        ''' open wildcard elements and two fixed attributes naming the dataset namespace and the
        ''' table class. The method also makes sure the dataset's own schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProBndBo = New DsProBndBo()
            ' The first wildcard allows any number of elements from the XML Schema namespace,
            ' including none, and processes them laxly.
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is used here as an unbounded upper limit on occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace. Its
            ' MaxOccurs stays at the default of one.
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
            ' This fixed value is the class name written as a literal string, so it does not
            ' follow a rename of the class.
            attribute2.FixedValue = "sp_GetBndMstFundViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for this target namespace.
            ' Otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and then compared against each
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Schema.XmlSchema)
                        ' s2 is truncated before each candidate so bytes from an earlier, longer
                        ' schema do not remain in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot match. For example, 1200
                        ' bytes against 1180 bytes is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Steps through both streams one byte at a time while the bytes agree,
                            ' stopping when s1 is exhausted or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' the type without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early return as well, so both streams are
                    ' closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema is registered for the namespace or no candidate matched. The
            ' dataset schema is then added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetBndMstStockViewDataTable
        Inherits TypedTableBase(Of sp_GetBndMstStockViewRow)
        
        ''' <summary>
        ''' Column fields for the stock-view table. Each one is returned unchanged by its matching
        ''' Column property below.
        ''' </summary>
        Private columnMaturityDate As DataColumn
        
        ''' <summary>
        ''' This table holds fund code, fund name and fund currency where the fund-view table holds
        ''' stock code, stock name and stock currency.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        ''' <summary>
        ''' MarketValueSC appears in this table but not in the fund-view table's InitClass shown
        ''' above.
        ''' </summary>
        Private columnMarketValueSC As DataColumn
        
        Private columnMarketValueFC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnAvgCost As DataColumn
        
        Private columnAvgCostSC As DataColumn
        
        Private columnPrice As DataColumn
        
        Private columnUnGnL As DataColumn
        
        Private columnTTrade As DataColumn
        
        Private columnPurchaseYTM As DataColumn
        
        Private columnValueYTM As DataColumn
        
        Private columnAccruedInterest As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnTenor As DataColumn
        
        Private columnPVBP As DataColumn
        
        Private columnFundCurrency As DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass, and BeginInit and EndInit bracket the column
        ''' setup so the table is complete before it is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetBndMstStockView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but copies none of its columns or
        ''' rows. The comparisons read table.DataSet, so the source table must already belong to a
        ''' dataset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ' source's dataset. Where they match, the new table keeps its own default values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as culture objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the serialized table, and InitVars then binds the column fields
        ''' to the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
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
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueSCColumn() As DataColumn
            Get
                Return Me.columnMarketValueSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueFCColumn() As DataColumn
            Get
                Return Me.columnMarketValueFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AvgCostColumn() As DataColumn
            Get
                Return Me.columnAvgCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AvgCostSCColumn() As DataColumn
            Get
                Return Me.columnAvgCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnGnLColumn() As DataColumn
            Get
                Return Me.columnUnGnL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TTradeColumn() As DataColumn
            Get
                Return Me.columnTTrade
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseYTMColumn() As DataColumn
            Get
                Return Me.columnPurchaseYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueYTMColumn() As DataColumn
            Get
                Return Me.columnValueYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PVBPColumn() As DataColumn
            Get
                Return Me.columnPVBP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same value as Rows.Count. It is hidden from property browsers.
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
        ''' Returns the row at a zero-based position cast to the typed row class. An index outside 0
        ''' to Count-1 fails in Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBndMstStockViewRow
            Get
                Return CType(Me.Rows(index),sp_GetBndMstStockViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row-notification events for this table. Handlers receive the row as
        ''' sp_GetBndMstStockViewRow together with the change action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBndMstStockViewRowChanging As sp_GetBndMstStockViewRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBndMstStockViewRowChanged As sp_GetBndMstStockViewRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBndMstStockViewRowDeleting As sp_GetBndMstStockViewRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
