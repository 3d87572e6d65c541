' Defines two typed ADO.NET tables inside the DsProUTFFo dataset. One holds transaction rows keyed
' by qUTFTrnID, with trade, value and settle dates, units, proceeds, charges, commissions and
' prices. The other, aaUTFSecurityPdf, holds per-security attributes such as rounding, fees,
' minimum amounts and dates. Each table creates its columns once and keeps direct references to
' them in fields, and it rebinds those fields by column name whenever the columns are rebuilt by
' Clone or by deserialization. Rows are created only through NewRowFromBuilder, so the row-change
' overrides can cast every row to the typed class and re-raise it through typed events.
' GetTypedTableSchema supplies the table's XML schema type and adds the dataset's schema to a
' schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFMatchingProcessRetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessRetailRow)
        
        ''' <summary>
        ''' Returns an empty copy of the table with the same schema. The base Clone builds the new
        ''' table through CreateInstance and then copies the column definitions into it. The copy's
        ''' column fields therefore have to be read again by name through InitVars, or its typed
        ''' column properties would not refer to the copy's own columns. The cast cannot fail
        ''' because CreateInstance returns this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUTFMatchingProcessRetailDataTable = CType(MyBase.Clone,spUTFMatchingProcessRetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this whenever it needs a fresh table of the same kind, as
            ' Clone does above. It must return this typed class rather than a plain DataTable, or
            ' the cast in Clone would fail.
            Return New spUTFMatchingProcessRetailDataTable()
        End Function
        
        ''' <summary>
        ''' Points every column field at the column of the same name now in Columns. A name that is
        ''' not in the collection leaves its field Nothing, because the name indexer returns Nothing
        ''' instead of throwing. This must run on every path that fills Columns without creating the
        ''' columns itself, such as Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each name here must match the name given to the column in InitClass exactly, or the
            ' field is left Nothing and its typed accessor breaks.
            Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnTranUnit = MyBase.Columns("TranUnit")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
            Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
            Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
            Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnGSTAmount = MyBase.Columns("GSTAmount")
            Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
            Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
            Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
            Me.columnCommAdj = MyBase.Columns("CommAdj")
            Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnServiceFee = MyBase.Columns("ServiceFee")
            Me.columnPRSSplit = MyBase.Columns("PRSSplit")
            Me.columnPRSOriUTFID = MyBase.Columns("PRSOriUTFID")
            Me.columnPRSAccType = MyBase.Columns("PRSAccType")
            Me.columnSettleCurrency = MyBase.Columns("SettleCurrency")
            Me.columnUnitRounding = MyBase.Columns("UnitRounding")
            Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
        End Sub
        
        ''' <summary>
        ''' Creates each column with its data type and adds it to Columns, then applies the key,
        ''' null and length rules. The order of the Add calls fixes each column's ordinal, so
        ''' ItemArray and positional access follow this list: qUTFTrnID is ordinal 0 and
        ''' qCampaignCode, the 33rd column, is ordinal 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as a child element of the row in XML
            ' rather than as an attribute.
            Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' TradeDate, ValueDate and SettleDate are the table's only Date columns; SettleDate is
            ' made read-only further down.
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' Units and money amounts use Decimal, which stores base-10 values exactly, while
            ' UpfrontRate, BaseCommRate and TranPrice use Double.
            Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetInvAmt)
            ' In VB a Decimal combined with a Double gives a Double: for example, 1000D * 0.5
            ' gives the Double 500. A result computed from this rate and one of the Decimal
            ' amounts is therefore a Double and must narrow back to Decimal when stored in a
            ' Decimal column.
            Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRebate)
            Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmount)
            Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAdj)
            Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            ' PRSSplit and UnitRounding are the table's only Integer columns, while PRSOriUTFID is
            ' a string with the same 19-character limit as qUTFTrnID.
            Me.columnPRSSplit = New Global.System.Data.DataColumn("PRSSplit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSSplit)
            Me.columnPRSOriUTFID = New Global.System.Data.DataColumn("PRSOriUTFID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSOriUTFID)
            Me.columnPRSAccType = New Global.System.Data.DataColumn("PRSAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSAccType)
            Me.columnSettleCurrency = New Global.System.Data.DataColumn("SettleCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurrency)
            Me.columnUnitRounding = New Global.System.Data.DataColumn("UnitRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCampaignCode)
            ' The final True marks Constraint1 as the primary key, which makes qUTFTrnID the
            ' table's PrimaryKey. Rows.Find then takes a single qUTFTrnID value, and while
            ' constraints are enforced, adding a second row with an existing qUTFTrnID throws
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID}, true))
            ' A primary-key column cannot hold DBNull, so this line and the next repeat what the
            ' constraint already requires.
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.Unique = true
            ' MaxLength is checked on string assignment: a qUTFTrnID of 20 or more characters is
            ' rejected with an exception, not truncated.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            ' Assigning SettleDate through the row indexer on a row that already belongs to the
            ' table throws ReadOnlyException. Values are therefore expected to arrive while the
            ' row is detached or when rows are loaded.
            Me.columnSettleDate.ReadOnly = true
            Me.columnqCPCode.MaxLength = 15
            Me.columnqAgentCode.MaxLength = 15
            ' qTrnCode and PRSAccType accept at most 2 characters and SettleCurrency accepts 3, so
            ' a three-letter currency code fits exactly.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqStockCode.MaxLength = 50
            ' FundName and StockName are the only columns besides the key that reject DBNull. A
            ' row missing either one fails when it is added or when its edit ends.
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnPRSOriUTFID.MaxLength = 19
            Me.columnPRSAccType.MaxLength = 2
            Me.columnSettleCurrency.MaxLength = 3
            Me.columnqCampaignCode.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a new empty row with this table's schema but does not add it, so the caller
        ''' fills it and then passes it to Rows.Add. The cast holds because NewRow builds rows
        ''' through NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFMatchingProcessRetailRow() As spUTFMatchingProcessRetailRow
            Return CType(Me.NewRow,spUTFMatchingProcessRetailRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable creates its rows through this method, so every row in the table is a
        ''' spUTFMatchingProcessRetailRow. That is what makes the casts in
        ''' NewspUTFMatchingProcessRetailRow and in the event overrides safe to rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUTFMatchingProcessRetailRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it allocates typed row arrays, such as the arrays
        ''' that Select returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUTFMatchingProcessRetailRow)
        End Function
        
        ''' <summary>
        ''' Runs after a change to a row is applied. The base call comes first, so handlers of the
        ''' plain RowChanged event run before handlers of the typed event. e.Action tells the
        ''' handler whether the row was added, changed, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' spUTFMatchingProcessRetailRowChangedEvent is the hidden delegate field that VB keeps
            ' for the event, and it is Nothing while no handler is attached. Testing it first
            ' means no event argument object is built when nobody is listening.
            If (Not (Me.spUTFMatchingProcessRetailRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRetailRowChanged(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change to a row is applied. An exception thrown by a handler of either the
        ''' plain or the typed event propagates to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFMatchingProcessRetailRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRetailRowChanging(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after Delete has marked the row. Reading the row's current values at this point
        ''' throws, because a deleted row has no current version, so handlers have to read its
        ''' Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFMatchingProcessRetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRetailRowDeleted(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFMatchingProcessRetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRetailRowDeleting(Me, New spUTFMatchingProcessRetailRowChangeEvent(CType(e.Row,spUTFMatchingProcessRetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it in the
        ''' Deleted state. As a result, no deletion is recorded for a later save to the database,
        ''' and calling Delete on the row is the path that does record it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFMatchingProcessRetailRow(ByVal row As spUTFMatchingProcessRetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table and makes sure the dataset's schema is present
        ''' in the set xs. The type is a sequence of optional XML Schema content followed by
        ''' required diffgram content, with two fixed attributes naming the dataset's namespace and
        ''' this table's class. The dataset schema is added to xs unless a schema with the same
        ''' target namespace and byte-identical serialized text is already there, in which case the
        ''' method returns early without adding a duplicate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A separate DsProUTFFo instance supplies the namespace and the serializable schema;
            ' no data is loaded into it.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum
            ' number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the rows together with their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' Lax processing validates matching content when a schema for it is known and skips
            ' validation otherwise.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes let a reader of the schema tell which dataset namespace and
            ' which typed table the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spUTFMatchingProcessRetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for this target namespace;
            ' otherwise control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 receives the dataset schema's bytes once. s2 is reused for each candidate
                ' schema and is emptied with SetLength(0) before every write.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) returns every schema in the set registered under that
                    ' target namespace, so several candidates may be compared in turn.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot be identical, so the
                        ' byte-by-byte check runs only when the lengths are equal, and both
                        ' streams are rewound first.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream, so the two positions
                            ' advance together. The loop stops at the first differing byte or when
                            ' s1 is used up. For example, with two 800-byte schemas that first
                            ' differ at byte 301, the loop ends with s1.Position at 301 rather
                            ' than 800, so that candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in xs, so the type is returned without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit from the Try, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace, or when none of its schemas
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaUTFSecurityPdfDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFSecurityPdfRow)
        
        ''' <summary>
        ''' Each column field holds the DataColumn for one column and is returned by the matching
        ''' Column property. The fields are set when the columns are created and are read again by
        ''' name after deserialization.
        ''' </summary>
        Private columnqUTFLink As Global.System.Data.DataColumn
        
        Private columnAltUTFCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnMaxUnits As Global.System.Data.DataColumn
        
        Private columnSwitchFlag As Global.System.Data.DataColumn
        
        Private columnMinSwitchUnit As Global.System.Data.DataColumn
        
        Private columnqSwitchGroup As Global.System.Data.DataColumn
        
        Private columnqUTFComCategory As Global.System.Data.DataColumn
        
        Private columnPriceRounding As Global.System.Data.DataColumn
        
        Private columnUnitRounding As Global.System.Data.DataColumn
        
        Private columnFeederManager As Global.System.Data.DataColumn
        
        Private columnFeederCom As Global.System.Data.DataColumn
        
        Private columnFeederTrailerRate As Global.System.Data.DataColumn
        
        Private columnMngFeeRate As Global.System.Data.DataColumn
        
        Private columnRedeemMethod As Global.System.Data.DataColumn
        
        Private columnMinRedeemAmt As Global.System.Data.DataColumn
        
        Private columnqUTFClassCode As Global.System.Data.DataColumn
        
        Private columnqUTFType As Global.System.Data.DataColumn
        
        Private columnqUTFStructure As Global.System.Data.DataColumn
        
        Private columnUTFUniverse As Global.System.Data.DataColumn
        
        Private columnBenchmark As Global.System.Data.DataColumn
        
        Private columnUTFTenure As Global.System.Data.DataColumn
        
        Private columnManager As Global.System.Data.DataColumn
        
        Private columnTrustee As Global.System.Data.DataColumn
        
        Private columnqBankAccountCode As Global.System.Data.DataColumn
        
        Private columnSettlementLag As Global.System.Data.DataColumn
        
        Private columnMinUTFSize As Global.System.Data.DataColumn
        
        Private columnMinAccBalance As Global.System.Data.DataColumn
        
        Private columnMinInitInvAmt As Global.System.Data.DataColumn
        
        Private columnMinAddInvAmt As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnInitialOfferPeriod As Global.System.Data.DataColumn
        
        Private columnEndofIOP As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnFinancialYearEnd As Global.System.Data.DataColumn
        
        Private columnDistributionPolicy As Global.System.Data.DataColumn
        
        Private columnInvestmentPolicy As Global.System.Data.DataColumn
        
        Private columnTrailerFlag As Global.System.Data.DataColumn
        
        Private columnEPFApproved As Global.System.Data.DataColumn
        
        Private columnEPFSchemeFlag As Global.System.Data.DataColumn
        
        Private columnUpFrontCalcMethod As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnUTFClearBasis As Global.System.Data.DataColumn
        
        Private columnUpfrontInCost As Global.System.Data.DataColumn
        
        Private columnReInvWithCost As Global.System.Data.DataColumn
        
        Private columnFXSource As Global.System.Data.DataColumn
        
        Private columnMaxSettLagType As Global.System.Data.DataColumn
        
        Private columnMaxSettLag As Global.System.Data.DataColumn
        
        Private columnPerfFeeRate As Global.System.Data.DataColumn
        
        Private columnHurdleRate As Global.System.Data.DataColumn
        
        Private columnqUTFProcessGrpID As Global.System.Data.DataColumn
        
        Private columnPRSSchemeFlag As Global.System.Data.DataColumn
        
        Private columnCrSettlementLag As Global.System.Data.DataColumn
        
        Private columnCoolingOffDay As Global.System.Data.DataColumn
        
        Private columnAnnualExpRatio As Global.System.Data.DataColumn
        
        Private columnInternalFlag As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty aaUTFSecurityPdf table together with its columns. TableName is set
        ''' before the column setup runs, and BeginInit and EndInit bracket that setup so the checks
        ''' DataTable defers during initialization run once, at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaUTFSecurityPdf"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but copies neither its columns nor
        ''' its rows. The source table must belong to a DataSet, because table.DataSet is read
        ''' without a check for Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value, so a table that inherits a setting from its DataSet keeps
            ' inheriting it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table set to en-US
            ' inside a dataset set to en-GB gets its Locale copied explicitly, while a table
            ' matching its dataset does not.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the dataset's
            ' values.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes the row storage; it does not limit how many rows the
            ' table can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The deserializing constructor. The base restores the columns and rows from info, and
        ''' InitVars then points the column fields at those restored columns. This path never
        ''' creates the columns itself, so without InitVars every Column property would return
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties return the column objects themselves, for use wherever a
        ''' DataColumn is required, such as row indexers, expressions built from ColumnName, or
        ''' DataView sorting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AltUTFCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltUTFCode
            End Get
        End Property
        
        ''' <summary>
        ''' The spUTFMatchingProcessRetailDataTable also has a qCPCode column, but each table owns
        ''' its own DataColumn object, and indexing a row with a column that belongs to another
        ''' table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinSwitchUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinSwitchUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSwitchGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSwitchGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFComCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFComCategory
            End Get
        End Property
        
        ''' <summary>
        ''' PriceRounding and UnitRounding are exposed here for this table only. The UnitRounding
        ''' column of spUTFMatchingProcessRetailDataTable is a different object and is reached
        ''' through that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceRoundingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceRounding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitRoundingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRounding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeederManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeederManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeederComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeederCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeederTrailerRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeederTrailerRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMngFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinRedeemAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinRedeemAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFClassCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFClassCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFStructureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFStructure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFUniverseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFUniverse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BenchmarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenchmark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UTFTenureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTFTenure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManager
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a change to an aaUTFSecurityPdf row is applied, and the handler receives
        ''' the typed row. An exception thrown by a handler propagates to the code making the
        ''' change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFSecurityPdfRowChanging As aaUTFSecurityPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a change is applied. The action in the event argument tells the handler
        ''' whether the row was added, edited, committed or rolled back.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFSecurityPdfRowChanged As aaUTFSecurityPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is marked deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFSecurityPdfRowDeleting As aaUTFSecurityPdfRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a row is marked deleted, when only the row's original values can still be
        ''' read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFSecurityPdfRowDeleted As aaUTFSecurityPdfRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
