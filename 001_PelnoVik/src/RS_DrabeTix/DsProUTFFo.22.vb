' Defines part of a typed DataSet, DsProUTFFo, with two nested tables whose rows are handled
' through typed row classes. For spSimulateIncomeDistributionDataTable, InitClass builds the
' column schema, NewRowFromBuilder makes every row the table creates an
' spSimulateIncomeDistributionRow, and the base table's change and delete notifications are
' re-raised as typed events. Its shared GetTypedTableSchema returns the XML schema type for the
' table and adds the DataSet schema to the caller's schema set unless a matching one is already
' there. spUTFMatchingProcessEditDataTable keeps one DataColumn field per column, exposes each
' through a read-only property, and offers indexed typed row access.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class spSimulateIncomeDistributionDataTable
            Inherits Global.System.Data.TypedTableBase(Of spSimulateIncomeDistributionRow)
            
            ''' <summary>
            ''' Builds the table's columns and runs once per table instance. Columns are added in
            ''' this order, so a column's ordinal and its element order in XML output follow it;
            ''' moving a line changes any positional access such as row(0). MappingType.Element
            ''' means each value is written as a child element rather than an attribute, and the
            ''' Nothing expression argument makes every column a plain stored value, not a computed
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qFundCode, FundPrefixMap, FundName, qStockCode, AgentCode and DistMethod are
                ' String columns; their length limits are set at the end of this method, once all
                ' columns exist.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefixMap)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnDistMethod = New Global.System.Data.DataColumn("DistMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistMethod)
                ' Money-like amounts are Decimal, which keeps exact base-ten values, so sums of
                ' GrossProceed, NetProceed and the tax columns do not pick up binary rounding
                ' error.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                ' DistWTHTaxFlag is stored as Short, so a Boolean or an Integer outside the Short
                ' range cannot be stored unchanged here; callers must convert to a 16-bit value.
                Me.columnDistWTHTaxFlag = New Global.System.Data.DataColumn("DistWTHTaxFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistWTHTaxFlag)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnWTHTax = New Global.System.Data.DataColumn("WTHTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnLocTax = New Global.System.Data.DataColumn("LocTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocTax)
                Me.columnForTax = New Global.System.Data.DataColumn("ForTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForTax)
                Me.columnNonAllowExp = New Global.System.Data.DataColumn("NonAllowExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonAllowExp)
                ' DistPerUnit and NewUnitPrice are Double, unlike the Decimal amounts around them;
                ' a value such as 0.1 is held only approximately, so comparing them for exact
                ' equality or mixing them into Decimal arithmetic needs an explicit conversion and
                ' can differ in the last digits.
                Me.columnDistPerUnit = New Global.System.Data.DataColumn("DistPerUnit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistPerUnit)
                Me.columnDividendEqualization = New Global.System.Data.DataColumn("DividendEqualization", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendEqualization)
                Me.columnTaxableInc = New Global.System.Data.DataColumn("TaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableInc)
                Me.columnNonTaxableInc = New Global.System.Data.DataColumn("NonTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonTaxableInc)
                Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnNewUnitPrice = New Global.System.Data.DataColumn("NewUnitPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewUnitPrice)
                ' MaxLength limits apply only to the String columns and make DataColumn reject
                ' longer values when they are assigned. For example DistMethod allows 3
                ' characters, so storing "ABCD" throws an ArgumentException, while "AB" is
                ' accepted. Widening a limit here without matching the source data's width lets
                ' longer values into the table that may not fit where they are sent.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundPrefixMap.MaxLength = 20
                Me.columnFundName.MaxLength = 350
                Me.columnqStockCode.MaxLength = 50
                Me.columnAgentCode.MaxLength = 50
                Me.columnDistMethod.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a new, detached row with this table's schema; it is not part of Rows until
            ''' the caller adds it, so it raises no row events and is not counted before that. The
            ''' cast succeeds because NewRow obtains its row through NewRowFromBuilder below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspSimulateIncomeDistributionRow() As spSimulateIncomeDistributionRow
                Return CType(Me.NewRow,spSimulateIncomeDistributionRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object, including NewRow and
            ''' loading data, so every row in this table is an spSimulateIncomeDistributionRow; the
            ''' typed casts in the event methods and in NewspSimulateIncomeDistributionRow rely on
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spSimulateIncomeDistributionRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it stores, so typed row arrays and the typed
            ''' base collection agree with the rows NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spSimulateIncomeDistributionRow)
            End Function
            
            ''' <summary>
            ''' Lets the base table raise its own RowChanged event first, then re-raises the
            ''' notification with a typed row. The check on the event's backing field skips building
            ''' the event arguments when no handler is attached. e.Action carries the change kind,
            ''' such as Add or Change, unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spSimulateIncomeDistributionRowChangedEvent) Is Nothing) Then
                    RaiseEvent spSimulateIncomeDistributionRowChanged(Me, New spSimulateIncomeDistributionRowChangeEvent(CType(e.Row,spSimulateIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same forwarding as OnRowChanged, but for the notification sent before a change is
            ''' applied; an exception thrown by a handler of either event stops the change, as it
            ''' would for the base RowChanging event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spSimulateIncomeDistributionRowChangingEvent) Is Nothing) Then
                    RaiseEvent spSimulateIncomeDistributionRowChanging(Me, New spSimulateIncomeDistributionRowChangeEvent(CType(e.Row,spSimulateIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the after-delete notification with the row cast to the typed class; the row
            ''' is then in the Deleted state, so reading its current values in a handler fails,
            ''' though its original version can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spSimulateIncomeDistributionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spSimulateIncomeDistributionRowDeleted(Me, New spSimulateIncomeDistributionRowChangeEvent(CType(e.Row,spSimulateIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the before-delete notification, so handlers can still read the row's
            ''' current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spSimulateIncomeDistributionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spSimulateIncomeDistributionRowDeleting(Me, New spSimulateIncomeDistributionRowChangeEvent(CType(e.Row,spSimulateIncomeDistributionRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once rather than marking it
            ''' Deleted, so no pending delete is left for a later update to act on; use the row's
            ''' Delete method when the removal must be recorded. A row that is not in this table
            ''' makes Remove throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespSimulateIncomeDistributionRow(ByVal row As spSimulateIncomeDistributionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table and makes sure the DataSet schema is in
            ''' xs. The returned type is a sequence of any element from the XML Schema namespace,
            ''' zero or more times, followed by at least one element from the diffgram namespace,
            ''' both processed laxly, plus fixed namespace and tableTypeName attributes naming the
            ''' DataSet namespace and this table class. The DataSet schema is compared with every
            ''' schema in xs under the same target namespace so that repeated calls do not register
            ''' it twice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProUTFFo is created only to read its Namespace and to obtain its
                ' schema; it holds no data and is not returned.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this element optional and
                ' unbounded; the diffgram element below keeps the default maximum of one but is
                ' required by its MinOccurs of 1.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the DataSet's namespace, so schema validation
                ' rejects any other value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spSimulateIncomeDistributionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Only when xs already holds schemas with the same target namespace is the byte
                ' comparison needed; with none, the schema goes straight to xs.Add below.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once to s1; each candidate is written into s2, which
                        ' is reset to length zero first so bytes from a previous, longer candidate
                        ' cannot remain at its end.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different serialized length are skipped without
                            ' reading bytes. For example, if s1 holds 1200 bytes and a candidate
                            ' writes 1180, the loop moves on to the next schema; only a 1200-byte
                            ' candidate is compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree; the loop
                                ' body is empty because ReadByte itself advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A candidate counts as already registered when the comparison
                                ' loop has read s1 to its end; the method then returns without
                                ' calling xs.Add, and the Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or no candidate passed
                ' the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFMatchingProcessEditDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessEditRow)
            
            ''' <summary>
            ''' One private field per column, each holding the DataColumn that the matching
            ''' ...Column property returns; the fields are filled during construction, so code in
            ''' this class reading them earlier sees Nothing.
            ''' </summary>
            Private columnqUTFTrnID As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnTranUnit As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnNetInvAmt As Global.System.Data.DataColumn
            
            Private columnUpfrontRate As Global.System.Data.DataColumn
            
            Private columnUpfrontCharge As Global.System.Data.DataColumn
            
            Private columnUpfrontRebate As Global.System.Data.DataColumn
            
            Private columnBankCharges As Global.System.Data.DataColumn
            
            Private columnGSTAmount As Global.System.Data.DataColumn
            
            Private columnCpgUpFrAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommRate As Global.System.Data.DataColumn
            
            Private columnCommAdj As Global.System.Data.DataColumn
            
            Private columnCpgCommAmt As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnUnitRounding As Global.System.Data.DataColumn
            
            Private columnqCampaignCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnSettleCurrency As Global.System.Data.DataColumn
            
            Private columnServiceFee As Global.System.Data.DataColumn
            
            Private columnPRSOriUTFID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName before InitClass so the columns are created on a table that already
            ''' has its name. BeginInit and EndInit bracket the setup so the table defers
            ''' initialization-time processing until all columns are in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUTFMatchingProcessEdit"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the owning DataSet's values, so
            ''' settings the source table merely inherits stay inherited here instead of being
            ''' fixed. table.DataSet must not be Nothing, because it is read in each of these
            ''' comparisons. Locales are compared by their string names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
                ' Prefix and MinimumCapacity are copied unconditionally, since neither has a
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized: the base constructor rebuilds columns and rows
            ''' from info, and InitVars runs afterwards, so it sees the restored columns rather than
            ''' an empty table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property below returns its field as is, giving callers the DataColumn
            ''' object for uses such as row(column) indexing, expressions or binding without
            ''' spelling the column name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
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
            Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSOriUTFIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSOriUTFID
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every DataRow in Rows, including rows marked Deleted but not yet accepted, so
            ''' it can be larger than the number of rows that are visible through a default view.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows; an index outside zero to Count
            ''' minus one makes the row collection throw an IndexOutOfRangeException. The cast
            ''' expects every stored row to be an spUTFMatchingProcessEditRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFMatchingProcessEditRow
                Get
                    Return CType(Me.Rows(index),spUTFMatchingProcessEditRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of these events receive the affected row as an spUTFMatchingProcessEditRow
            ''' together with the change action, so they need no cast of their own.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessEditRowChanging As spUTFMatchingProcessEditRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFMatchingProcessEditRowChanged As spUTFMatchingProcessEditRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
