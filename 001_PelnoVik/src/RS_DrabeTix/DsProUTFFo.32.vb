' Holds two typed table classes for a DataSet: one whose rows describe an inter-switch view (fund,
' stock, purchase and settle dates, face value, price, market value, counterparty), and one for
' order detail rows with many trade, fee and audit columns. InitClass builds each column once and
' keeps a reference to it in a field, and InitVars later points those fields back at existing
' columns by name after cloning or deserialization. Typed add, new and remove helpers wrap the
' base Rows collection, and the row-change overrides pass base notifications on as typed events.
' GetTypedTableSchema publishes the table's XML schema and adds the DataSet schema to a schema set
' only if no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class sp_UTFGetInterSwitchViewDataTable
        Inherits TypedTableBase(Of sp_UTFGetInterSwitchViewRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging with the row cast to the typed row class; like the other three
        ''' events here it fires only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetInterSwitchViewRowChanging As sp_UTFGetInterSwitchViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetInterSwitchViewRowChanged As sp_UTFGetInterSwitchViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetInterSwitchViewRowDeleting As sp_UTFGetInterSwitchViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetInterSwitchViewRowDeleted As sp_UTFGetInterSwitchViewRowChangeEventHandler
        
        ''' <summary>
        ''' Mirrors Rows.Count; Browsable(false) keeps this property out of designer property grids
        ''' so it is not shown as a table setting.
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
        ''' Casts the base row to the typed row; an index outside 0 to Count - 1 throws from the
        ''' Rows indexer. The cast holds because NewRowFromBuilder makes every row this table
        ''' creates a typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetInterSwitchViewRow
            Get
                Return CType(Me.Rows(index),sp_UTFGetInterSwitchViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from Newsp_UTFGetInterSwitchViewRow on this same table and still be
        ''' detached, because DataRowCollection.Add throws for a row that belongs to another table
        ''' or has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UTFGetInterSwitchViewRow(ByVal row As sp_UTFGetInterSwitchViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UTFGetInterSwitchViewRow(ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal StockName As String, ByVal PurchaseDate As Date, ByVal StockCurrency As String, ByVal UnitFaceValue As Decimal, ByVal PriceCurr As Double, ByVal MarketValueSC As Decimal, ByVal qMasterID As String, ByVal qCPCode As String, ByVal CPName As String, ByVal SettleDate As Date) As sp_UTFGetInterSwitchViewRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' here.
            Dim rowsp_UTFGetInterSwitchViewRow As sp_UTFGetInterSwitchViewRow = CType(Me.NewRow,sp_UTFGetInterSwitchViewRow)
            ' Values are positional and must follow the column order set in InitClass: qFundCode
            ' is position 0, StockCurrency 5, PriceCurr 7 and SettleDate 12, so changing the
            ' column order means changing this array too.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, qStockCode, StockName, PurchaseDate, StockCurrency, UnitFaceValue, PriceCurr, MarketValueSC, qMasterID, qCPCode, CPName, SettleDate}
            ' ItemArray assigns all thirteen values in one call; column type and MaxLength checks
            ' apply, so a StockCurrency of four characters such as "ABCD" fails against its limit
            ' of 3.
            rowsp_UTFGetInterSwitchViewRow.ItemArray = columnValuesArray
            ' The row is only attached here; the non-null constraints are enforced when it joins
            ' the table, so a failure leaves nothing added.
            Me.Rows.Add(rowsp_UTFGetInterSwitchViewRow)
            Return rowsp_UTFGetInterSwitchViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema but no
            ' data.
            Dim cln As sp_UTFGetInterSwitchViewDataTable = CType(MyBase.Clone,sp_UTFGetInterSwitchViewDataTable)
            ' Needed because the copy's column fields must refer to the copy's own columns;
            ' without it, typed accessors on the clone would read from the wrong columns or return
            ' Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy create this typed class instead of a plain DataTable,
            ' which is what makes the cast in Clone valid.
            Return New sp_UTFGetInterSwitchViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name; Columns(name) returns Nothing when the name is
            ' absent, so a renamed column leaves its field Nothing instead of raising an error
            ' here.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions used by
            ' Addsp_UTFGetInterSwitchViewRow; all use MappingType.Element, so each becomes a child
            ' element in XML output.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New DataColumn("CPName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            ' Every column except SettleDate rejects DBNull, so a row must have all twelve of
            ' those values set before it can be added.
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength applies only to the String columns; the Date, Decimal and Double columns
            ' get no length limit.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.AllowDBNull = false
            Me.columnCPName.MaxLength = 150
            ' SettleDate is the only column left nullable, and it is also made read-only, so its
            ' value cannot be changed through the column once a row is in the table.
            Me.columnSettleDate.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UTFGetInterSwitchViewRow() As sp_UTFGetInterSwitchViewRow
            ' Returns a detached typed row that has the schema but is not yet in Rows; it must be
            ' filled and then passed to Addsp_UTFGetInterSwitchViewRow.
            Return CType(Me.NewRow,sp_UTFGetInterSwitchViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Factory the base NewRow calls, so every row this table creates is a
            ' sp_UTFGetInterSwitchViewRow.
            Return New sp_UTFGetInterSwitchViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which element type to use when it creates typed row arrays.
            Return GetType(sp_UTFGetInterSwitchViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first so ordinary RowChanged listeners see the change before
            ' the typed event; the handler check skips building event arguments when nobody is
            ' listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowChanged(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so a handler that throws stops the change
            ' from being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowChanging(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is marked deleted, so handlers should not read its
            ' current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowDeleted(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before deletion while the row's values can still be read; an exception from a
            ' handler stops the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UTFGetInterSwitchViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetInterSwitchViewRowDeleting(Me, New sp_UTFGetInterSwitchViewRowChangeEvent(CType(e.Row,sp_UTFGetInterSwitchViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UTFGetInterSwitchViewRow(ByVal row As sp_UTFGetInterSwitchViewRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it deleted, so
            ' no pending deletion is left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Called through XmlSchemaProviderAttribute during XML serialization; it returns a
            ' complex type naming this table and makes sure the DataSet schema is present in the
            ' given set.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' First particle: any number of elements from the XML Schema namespace, checked laxly,
            ' to carry the inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny marks an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second particle: exactly one element from the diffgram namespace, which carries the
            ' row data and its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and table type name attributes let a reader map the XML back to
            ' this DataSet and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_UTFGetInterSwitchViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace can duplicate this one, so the byte
            ' comparison below runs only when that namespace is already in the set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1 and then compared in turn with each
                    ' existing schema written to s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so the previous candidate's bytes cannot be compared against
                        ' the next one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot be identical, so the byte scan is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the end of s1 or at the
                            ' first differing byte; equal lengths mean s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched. For two 1,200-byte
                            ' schemas that differ at byte 500, the scan stops at position 501, the
                            ' test fails and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves the set unchanged, so the same DataSet
                                ' schema is not added twice when several tables call this method.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return when a match is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UTFGetOrderDetailsDataTable
        Inherits TypedTableBase(Of sp_UTFGetOrderDetailsRow)
        
        ''' <summary>
        ''' Holds the qUTFTrnID column; like every column field below, it is exposed read-only
        ''' through its Column property and stays Nothing until it is bound to a column.
        ''' </summary>
        Private columnqUTFTrnID As DataColumn
        
        Private columnqUTFOrderID As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqAgentCode As DataColumn
        
        Private columnqCampaignCode As DataColumn
        
        Private columnqChargeCode As DataColumn
        
        Private columnTradeDate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnExpSettleDate As DataColumn
        
        Private columnSettleDate As DataColumn
        
        Private columnSettleMethod As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnqCPCode As DataColumn
        
        Private columnReconKey As DataColumn
        
        Private columnOrderCurr As DataColumn
        
        Private columnOrderUnit As DataColumn
        
        Private columnOrderProceed As DataColumn
        
        Private columnOrderExRate As DataColumn
        
        Private columnTranPrice As DataColumn
        
        Private columnTranUnit As DataColumn
        
        Private columnGrossProceed As DataColumn
        
        Private columnTranCost As DataColumn
        
        Private columnNetProceed As DataColumn
        
        Private columnNetInvAmt As DataColumn
        
        Private columnUpfrontRate As DataColumn
        
        Private columnUpfrontCharge As DataColumn
        
        Private columnCpgUpFrAmt As DataColumn
        
        Private columnUpfrontRebate As DataColumn
        
        Private columnBankCharges As DataColumn
        
        Private columnGSTAmount As DataColumn
        
        Private columnBaseCommRate As DataColumn
        
        Private columnBaseCommAmt As DataColumn
        
        Private columnCpgCommAmt As DataColumn
        
        Private columnCommAdj As DataColumn
        
        Private columnSwitchFee As DataColumn
        
        Private columnTransferFee As DataColumn
        
        Private columnExchgRateSF As DataColumn
        
        Private columnFCNetProceed As DataColumn
        
        Private columnThirdPartyRefId As DataColumn
        
        Private columnEPFTransactionCode As DataColumn
        
        Private columnReleaseControl As DataColumn
        
        Private columnFullRedemption As DataColumn
        
        Private columnRemarks As DataColumn
        
        Private columnUploaded As DataColumn
        
        Private columnErrDesc As DataColumn
        
        Private columnqBreachID As DataColumn
        
        Private columnqApprovalID As DataColumn
        
        Private columnApprovedDate As DataColumn
        
        Private columnqUTFGroupID As DataColumn
        
        Private columnqOrderBreachID As DataColumn
        
        Private columnExcludeCost As DataColumn
        
        Private columnSettleGroup As DataColumn
        
        Private columnPRSContributeType As DataColumn
        
        Private columnSwitchType As DataColumn
        
        Private columnSwithcInPerc As DataColumn
        
        Private columnRptSendStatus As DataColumn
        
        Private columnDealerKeyInDate As DataColumn
        
        Private columnDealerKeyInBy As DataColumn
        
        Private columnCancelDate As DataColumn
        
        Private columnCancelBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnFundPrefixMap As DataColumn
        
        Private columnStockName As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Creates the table with its fixed name before the columns are built.
            MyBase.New
            Me.TableName = "sp_UTFGetOrderDetails"
            ' BeginInit and EndInit bracket InitClass so column setup is treated as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing untyped table without creating any
            ' columns; table.DataSet must not be Nothing, since it is read in the comparisons
            ' below.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet, so otherwise they keep following whichever DataSet this table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which for CultureInfo is the culture
            ' name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied because they have no DataSet-level
            ' value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data, and InitVars then
            ' points the column fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
            Get
                ' Gives callers the column object for building expressions, sorts or bindings; it
                ' returns Nothing if the field has not been bound to a column.
                Return Me.columnqUTFTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFOrderIDColumn() As DataColumn
            Get
                Return Me.columnqUTFOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
