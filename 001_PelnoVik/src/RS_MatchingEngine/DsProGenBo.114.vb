' Defines part of the DsProGenBo typed DataSet in two pieces: the
' SELDALIX_GenerateEODHoldingPosition table, with its columns, row factory, change notifications
' and XML schema publishing, and a typed row for the LorvoVexAttributionWrk table. InitClass
' builds the holding table's columns along with their null, length and read-only rules. NewRow
' goes through NewRowFromBuilder, so every row is the typed class, and each row event passes
' through the base handler before the matching typed event is raised. GetTypedTableSchema
' describes the table for XML serialization and adds the dataset schema to a schema set unless an
' identical copy is already there. The LorvoVex row caches its owning table when it is built, then
' reads and writes every field through that table's column objects, converting to Date, String,
' Decimal or Double.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODHoldingPositionDataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_GenerateEODHoldingPositionRow)
            
            ''' <summary>
            ''' InitClass creates the 22 columns in a fixed order and adds each one to the table
            ''' before any constraint is set. The Columns.Add order fixes each ordinal, with
            ''' HistoryDate at 0, qFundCode at 1 and DenomPrice at 21. That order matters for
            ''' positional access such as ItemArray or loading a row from an object array.
            ''' Reordering these lines would shift every value in such an array by position. The
            ''' columnX fields assigned here are the objects the rest of the table uses to reach its
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression and with MappingType.Element, so its
                ' values are stored rather than computed and are written as child elements when
                ' the table is serialized to XML. A new row starts with DBNull in every column,
                ' which is why the AllowDBNull rules below force callers to fill those columns
                ' before the row is added.
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' PriceCurr is Double while most neighbouring amount columns are Decimal.
                ' Arithmetic that mixes it with UnitFaceValue or CostFC needs an explicit
                ' conversion. A Double cannot hold every decimal fraction exactly, so a value such
                ' as 0.1 stored here is an approximation.
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnUnGnL = New System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnUnGnLPerc = New System.Data.DataColumn("UnGnLPerc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnLPerc)
                ' ExchgRate, like PriceCurr, UnGnLSC and DenomPrice, is Double. A Decimal assigned
                ' to such a column is converted to Double by the column when stored, so digits
                ' beyond Double precision are lost at that point.
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnWAV = New System.Data.DataColumn("WAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWAV)
                Me.columnUnGnLSC = New System.Data.DataColumn("UnGnLSC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnLSC)
                ' The branch column name is all lower case. XML element names are case sensitive,
                ' so serialized rows carry a branch element spelled exactly this way.
                Me.columnbranch = New System.Data.DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnDenomPrice = New System.Data.DataColumn("DenomPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDenomPrice)
                ' Eleven columns refuse DBNull: HistoryDate, qFundCode, qStockCode, qProductType,
                ' PurchaseDate, UnitFaceValue, PriceCurr, CostFC, ExchgRate, CostSC and ParcelID.
                ' Adding a row that leaves any of them at DBNull, or later assigning DBNull to
                ' one, raises NoNullAllowedException. For example, a new row with every field set
                ' except ParcelID fails at Rows.Add.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength caps string length, and assigning a longer value raises an
                ' ArgumentException. A 16-character fund code fails here because the cap is 15.
                ' qProductType and both currency columns are capped at 3 characters.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' Eight columns are ReadOnly: StockName, MarketValueFC, UnGnL, UnGnLPerc,
                ' MarketValueSC, WAV, UnGnLSC and DenomPrice. Once a row belongs to the table,
                ' assigning any of them raises ReadOnlyException, so they must be given values
                ' before the row is added. None of these columns refuses DBNull, so they may also
                ' stay empty.
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                ' StockCurrency and FundCurrency are length-capped but still allow DBNull, so a
                ' row may lack either currency. Code reading them should test for DBNull before
                ' converting.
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
                ' ParcelID is required and limited to 50 characters, the same cap as qStockCode
                ' and branch. No unique constraint is declared here, so two rows may carry the
                ' same ParcelID.
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnDenomPrice.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Calls DataTable.NewRow, which builds the row through the NewRowFromBuilder override
            ''' below, so the cast to the typed row succeeds. The returned row is detached: it has
            ''' the table's schema but is not in Rows until passed to Rows.Add. The AllowDBNull
            ''' checks are applied at that point, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GenerateEODHoldingPositionRow() As SELDALIX_GenerateEODHoldingPositionRow
                Return CType(Me.NewRow,SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            ''' <summary>
            ''' DataTable uses this hook to create its rows, so rows from NewRow, from loads and
            ''' from merges all become SELDALIX_GenerateEODHoldingPositionRow instances. The casts
            ''' in the event overrides below depend on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New SELDALIX_GenerateEODHoldingPositionRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs arrays of
            ''' rows with the right element type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_GenerateEODHoldingPositionRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so listeners on the untyped RowChanged event hear about
            ''' a change before listeners on the typed event. The typed event gets a wrapper
            ''' carrying the typed row and the same DataRowAction, so its handlers need no cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached. Checking it first
                ' skips creating a change-event object on every edit when nobody is listening.
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanged(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same pattern as OnRowChanged, but fires before the change lands in the
            ''' row. Handlers see the proposed action in e.Action, which can be Add, Change and so
            ''' on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowChanging(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked Deleted. Its current values are gone at this
            ''' point, so reading fields through the typed properties raises
            ''' DeletedRowInaccessibleException. Handlers must read DataRowVersion.Original instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleted(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, while the row's current values can still be
            ''' read through its typed properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_GenerateEODHoldingPositionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GenerateEODHoldingPositionRowDeleting(Me, New SELDALIX_GenerateEODHoldingPositionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODHoldingPositionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the
            ''' table without a Deleted entry. A later DataAdapter update will therefore issue no
            ''' delete for it. Calling row.Delete instead keeps the pending deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GenerateEODHoldingPositionRow(ByVal row As SELDALIX_GenerateEODHoldingPositionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table for XML serialization as a complex type. Its content is any
            ''' number of XML Schema elements followed by a diffgram element, and it carries two
            ''' fixed attributes: the dataset namespace and the table class name. As a side effect,
            ''' the whole dataset schema ends up in xs, added only if no byte-identical copy is
            ''' already registered.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built here only to read its Namespace and its serializable
                ' schema. Nothing is added to it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle.MaxOccurs expresses unbounded, so any1
                ' admits zero or more schema elements.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates an element only where a matching schema is known and
                ' lets other content through unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' any2 keeps the default MaxOccurs of 1 and sets MinOccurs to 1, so exactly one
                ' diffgram element is expected after the schema elements.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A FixedValue attribute must carry exactly this value in any instance of the
                ' type, which ties serialized tables to the dataset's own namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GenerateEODHoldingPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The duplicate check below runs only when xs already holds at least one schema
                ' with the same target namespace. Otherwise control goes straight to xs.Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are serialized into memory streams so they can be compared byte
                    ' by byte. s1 receives dsSchema once, while s2 is emptied with SetLength(0)
                    ' and rewritten for each candidate.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only serializations of equal length can be identical, so a length
                            ' mismatch skips the byte comparison. For example, a 4,210-byte
                            ' candidate is passed over at once when dsSchema serializes to 4,198
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                ' Writing left both streams positioned at their ends, so both are
                                ' rewound. Without this, s1.Position would already equal
                                ' s1.Length, the loop would not run, and every equal-length
                                ' candidate would count as a match.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, and the reads in the
                                ' condition do all the work, so the body is empty. The loop stops
                                ' when s1 reaches its end or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as finding dsSchema already
                                ' registered, so type is returned without adding it again. The
                                ' Finally block still closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed whether the function returns early, no candidate
                        ' matches, or a Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or when no same-namespace schema
                ' matched byte for byte. In the second case the differing dsSchema is added
                ' alongside the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexAttributionWrkRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' The constructor takes a DataRowBuilder, so rows are created by a DataTable rather
            ''' than by callers directly. It casts and caches the owning table once, and every
            ''' property below reaches its column through that cached reference. The cast requires
            ''' the row to belong to a LorvoVexAttributionWrkDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableLorvoVexAttributionWrk = CType(Me.Table,LorvoVexAttributionWrkDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter casts the stored object to Date, so a field holding DBNull raises
            ''' InvalidCastException and callers must test for null first. Assigning Nothing to this
            ''' property stores Date.MinValue, not DBNull, because Nothing for a Date parameter is
            ''' its default value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BizDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.BizDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.BizDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The String getter also fails on DBNull rather than returning Nothing. Length and
            ''' null rules come from the column on the LorvoVexAttributionWrk table, not from this
            ''' property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Decimal properties from FundVal through FXGains store and return exactly what is
            ''' written. This class does no arithmetic between them, so changing FundVal leaves
            ''' FundPL and FundReturn as they were. Assigning Nothing stores 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundVal() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.FundValColumn),Decimal)
                End Get
                Set
                    ' A setter outside BeginEdit/EndEdit applies immediately and raises the
                    ' table's RowChanging and RowChanged events once per property. Wrapping
                    ' several assignments in BeginEdit and EndEdit groups them into a single
                    ' change.
                    Me(Me.tableLorvoVexAttributionWrk.FundValColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EquityVal() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.EquityValColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.EquityValColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashVal() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.CashValColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.CashValColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BondVal() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.BondValColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.BondValColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Liquid() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.LiquidColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.LiquidColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundPL() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.FundPLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.FundPLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundReturn() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.FundReturnColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.FundReturnColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgrFee() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.MgrFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.MgrFeeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherExp() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.OtherExpColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.OtherExpColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetRtn() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.NetRtnColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.NetRtnColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignInv() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.ForeignInvColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.ForeignInvColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignPL() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.ForeignPLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.ForeignPLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGains() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.FXGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.FXGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' From WeightCash onward the properties are Double rather than Decimal. Decimal to
            ''' Double is a widening conversion in Visual Basic, so assigning a Decimal compiles
            ''' without a cast, but digits beyond Double precision are dropped.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WeightCash() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.WeightCashColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.WeightCashColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WeightBond() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.WeightBondColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.WeightBondColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Weight0 through Weight17 are eighteen separately named properties, each bound to its
            ''' own column object, and there is no indexer over them. Code that walks the weights by
            ''' number must choose each property, or the matching WeightNColumn, explicitly. The row
            ''' keeps whatever values are written; nothing here sums or scales them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight0() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight0Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight0Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight1() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight1Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight1Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight2() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight2Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight3() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight3Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight3Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight4() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight4Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight4Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight5() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight5Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight5Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight6() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight6Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight6Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight7() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight7Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight7Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight8() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight8Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight8Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight9() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight9Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight9Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight10() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight10Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight10Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight11() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight11Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight11Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight12() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight12Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight12Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight13() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight13Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight13Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight14() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight14Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight14Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight15() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight15Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight15Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight16() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight16Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight16Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Weight17 is the last of the numbered weights. A further weight would need both a new
            ''' column on the table and a property here, because each property reads only its own
            ''' column object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Weight17() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight17Column),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexAttributionWrk.Weight17Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
