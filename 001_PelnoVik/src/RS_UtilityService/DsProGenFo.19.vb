' Defines the typed DataTable that holds trade import records (fund, stock, buy/sell flag, dates,
' amounts, fees, source file and processing state) inside the DsProGenFo data set. InitClass
' creates the 29 columns in a fixed order and sets the key and length rules. InitVars rebinds the
' column fields by name after cloning. The Add overloads and FindByID rely on that column order
' and on the primary key on ID. The row event overrides pass each base DataTable notification on
' to a matching typed event, which carries the row already cast to
' TmpFENNODEX_AIMS_TradeImportRow.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
        Inherits TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars assigned, so it is
        ''' Nothing until one of them has run on this instance; the same holds for every column
        ''' accessor below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerColumn() As DataColumn
            Get
                Return Me.columnBroker
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeColumn() As DataColumn
            Get
                Return Me.columnTrustee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GstSstColumn() As DataColumn
            Get
                Return Me.columnGstSst
            End Get
        End Property
        
        ''' <summary>
        ''' ForTax is a string column limited to 28 characters by InitClass, unlike the numeric fee
        ''' columns around it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForTaxColumn() As DataColumn
            Get
                Return Me.columnForTax
            End Get
        End Property
        
        ''' <summary>
        ''' Price is stored as Double, while the money amounts such as TotalAmount and Brokerage are
        ''' Decimal, so arithmetic mixing the two needs an explicit conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranNoColumn() As DataColumn
            Get
                Return Me.columnTranNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelFlagColumn() As DataColumn
            Get
                Return Me.columnCancelFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponRateColumn() As DataColumn
            Get
                Return Me.columnCouponRate
            End Get
        End Property
        
        ''' <summary>
        ''' MaturityDate is a Date column with no default, so rows added through the long Add
        ''' overload always carry a date here, even for trades where it does not apply.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MktColumn() As DataColumn
            Get
                Return Me.columnMkt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeRateColumn() As DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As DataColumn
            Get
                Return Me.columnCrossTrade
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileTypeColumn() As DataColumn
            Get
                Return Me.columnFileType
            End Get
        End Property
        
        ''' <summary>
        ''' ProcessFlag holds at most 2 characters and FileType at most 1; InitClass sets these
        ''' limits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessFlagColumn() As DataColumn
            Get
                Return Me.columnProcessFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportDateColumn() As DataColumn
            Get
                Return Me.columnImportDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrorMsgColumn() As DataColumn
            Get
                Return Me.columnErrorMsg
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count directly, so deleted rows that have not yet been accepted are still
        ''' counted. Browsable(false) hides it from designer property grids.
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
        ''' Index into Rows by position, not by ID; an index outside 0 to Count - 1 throws from the
        ''' underlying row collection instead of returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpFENNODEX_AIMS_TradeImportRow
            Get
                Return CType(Me.Rows(index),TmpFENNODEX_AIMS_TradeImportRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row built by NewTmpFENNODEX_AIMS_TradeImportRow on this table; a row that already
        ''' belongs to a table, or one whose ID clashes with an existing row, makes Rows.Add throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTmpFENNODEX_AIMS_TradeImportRow(ByVal row As TmpFENNODEX_AIMS_TradeImportRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The Date parameters cannot be Nothing. A caller passing Nothing gets Date.MinValue
        ''' stored, not a null. To leave a date empty, create the row with
        ''' NewTmpFENNODEX_AIMS_TradeImportRow, set only the wanted fields, then add it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTmpFENNODEX_AIMS_TradeImportRow( _
                    ByVal FundName As String,  _
                    ByVal StockCode As String,  _
                    ByVal BuySellFlag As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal Quantity As Decimal,  _
                    ByVal TotalAmount As Decimal,  _
                    ByVal TotalAccInt As Decimal,  _
                    ByVal Brokerage As Decimal,  _
                    ByVal Broker As String,  _
                    ByVal Trustee As String,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal GstSst As Decimal,  _
                    ByVal ForTax As String,  _
                    ByVal Price As Double,  _
                    ByVal TranNo As String,  _
                    ByVal CancelFlag As String,  _
                    ByVal CouponRate As Double,  _
                    ByVal MaturityDate As Date,  _
                    ByVal Mkt As String,  _
                    ByVal ExchangeRate As Double,  _
                    ByVal CrossTrade As String,  _
                    ByVal FileName As String,  _
                    ByVal FileType As String,  _
                    ByVal ProcessFlag As String,  _
                    ByVal ImportDate As Date,  _
                    ByVal ErrorMsg As String) As TmpFENNODEX_AIMS_TradeImportRow
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row cannot fail;
            ' the row stays detached until Rows.Add below.
            Dim rowTmpFENNODEX_AIMS_TradeImportRow As TmpFENNODEX_AIMS_TradeImportRow = CType(Me.NewRow,TmpFENNODEX_AIMS_TradeImportRow)
            ' Positions must match the column order in InitClass exactly: 29 slots, ID first, then
            ' FundName through ErrorMsg. The leading Nothing fills the auto-increment ID, so the
            ' table assigns the next negative value, for example -1 for the first row and -2 for
            ' the second.
            Dim columnValuesArray() As Object = New Object() {Nothing, FundName, StockCode, BuySellFlag, TradeDate, SettleDate, Quantity, TotalAmount, TotalAccInt, Brokerage, Broker, Trustee, StampDuty, ClearingFee, GstSst, ForTax, Price, TranNo, CancelFlag, CouponRate, MaturityDate, Mkt, ExchangeRate, CrossTrade, FileName, FileType, ProcessFlag, ImportDate, ErrorMsg}
            ' Setting ItemArray converts and checks every value at once, so a string longer than
            ' its column's MaxLength, such as a 4-character BuySellFlag, is rejected here with an
            ' exception before the row is added.
            rowTmpFENNODEX_AIMS_TradeImportRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged, which reach the typed events through the
            ' overrides further down.
            Me.Rows.Add(rowTmpFENNODEX_AIMS_TradeImportRow)
            ' Returns the attached row so the caller can read the ID it was given, which is
            ' negative for rows created locally.
            Return rowTmpFENNODEX_AIMS_TradeImportRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because InitClass registers the ID constraint as the primary key; when
        ''' no row has that ID the result is Nothing, not an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TmpFENNODEX_AIMS_TradeImportRow
            Return CType(Me.Rows.Find(New Object() {ID}),TmpFENNODEX_AIMS_TradeImportRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema, including columns and constraints, into a new
            ' instance from CreateInstance, but does not copy any rows.
            Dim cln As TmpFENNODEX_AIMS_TradeImportDataTable = CType(MyBase.Clone,TmpFENNODEX_AIMS_TradeImportDataTable)
            ' Without this, the clone's column fields would not point at the clone's own columns,
            ' and the typed column properties and row accessors would use the wrong DataColumn
            ' objects.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base class when it needs an empty table of the same type, as in Clone,
            ' so copies stay TmpFENNODEX_AIMS_TradeImportDataTable and not a plain DataTable.
            Return New TmpFENNODEX_AIMS_TradeImportDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name; a name missing from Columns leaves its field
            ' Nothing instead of throwing, so renaming a column in InitClass without updating it
            ' here breaks the accessors silently.
            Me.columnID = MyBase.Columns("ID")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockCode = MyBase.Columns("StockCode")
            Me.columnBuySellFlag = MyBase.Columns("BuySellFlag")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnTotalAmount = MyBase.Columns("TotalAmount")
            Me.columnTotalAccInt = MyBase.Columns("TotalAccInt")
            Me.columnBrokerage = MyBase.Columns("Brokerage")
            Me.columnBroker = MyBase.Columns("Broker")
            Me.columnTrustee = MyBase.Columns("Trustee")
            Me.columnStampDuty = MyBase.Columns("StampDuty")
            Me.columnClearingFee = MyBase.Columns("ClearingFee")
            Me.columnGstSst = MyBase.Columns("GstSst")
            Me.columnForTax = MyBase.Columns("ForTax")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnTranNo = MyBase.Columns("TranNo")
            Me.columnCancelFlag = MyBase.Columns("CancelFlag")
            Me.columnCouponRate = MyBase.Columns("CouponRate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnMkt = MyBase.Columns("Mkt")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnCrossTrade = MyBase.Columns("CrossTrade")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnProcessFlag = MyBase.Columns("ProcessFlag")
            Me.columnImportDate = MyBase.Columns("ImportDate")
            Me.columnErrorMsg = MyBase.Columns("ErrorMsg")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in exactly this order, and the long Add overload's value array
            ' depends on it; inserting or moving a column here means changing that array too.
            Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockCode = New DataColumn("StockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCode)
            Me.columnBuySellFlag = New DataColumn("BuySellFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellFlag)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnQuantity = New DataColumn("Quantity", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnTotalAmount = New DataColumn("TotalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnTotalAccInt = New DataColumn("TotalAccInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAccInt)
            Me.columnBrokerage = New DataColumn("Brokerage", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerage)
            Me.columnBroker = New DataColumn("Broker", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            Me.columnTrustee = New DataColumn("Trustee", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnGstSst = New DataColumn("GstSst", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstSst)
            Me.columnForTax = New DataColumn("ForTax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForTax)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnTranNo = New DataColumn("TranNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranNo)
            Me.columnCancelFlag = New DataColumn("CancelFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelFlag)
            Me.columnCouponRate = New DataColumn("CouponRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponRate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnMkt = New DataColumn("Mkt", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkt)
            Me.columnExchangeRate = New DataColumn("ExchangeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnFileName = New DataColumn("FileName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnFileType = New DataColumn("FileType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnProcessFlag = New DataColumn("ProcessFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessFlag)
            Me.columnImportDate = New DataColumn("ImportDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDate)
            Me.columnErrorMsg = New DataColumn("ErrorMsg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorMsg)
            ' The final argument True makes this unique constraint the table's primary key, which
            ' FindByID and Rows.Find depend on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' Seed -1 and step -1 give new rows the IDs -1, -2, -3 and so on, which cannot clash
            ' with zero or positive IDs loaded into the table.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be null and is ReadOnly, so once a row is attached its ID can only come
            ' from auto-increment or from loaded data, never from a later assignment.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' MaxLength applies only to string columns. A value longer than its limit, such as a
            ' 16-character FundName, is rejected with an exception and not truncated.
            Me.columnFundName.MaxLength = 15
            Me.columnStockCode.MaxLength = 15
            Me.columnBuySellFlag.MaxLength = 3
            Me.columnBroker.MaxLength = 15
            Me.columnTrustee.MaxLength = 15
            Me.columnForTax.MaxLength = 28
            ' TranNo allows 10 characters, while CancelFlag and CrossTrade allow a single
            ' character each.
            Me.columnTranNo.MaxLength = 10
            Me.columnCancelFlag.MaxLength = 1
            Me.columnMkt.MaxLength = 15
            Me.columnCrossTrade.MaxLength = 1
            Me.columnFileName.MaxLength = 255
            Me.columnFileType.MaxLength = 1
            Me.columnProcessFlag.MaxLength = 2
            ' 2147483647 is Integer.MaxValue, so ErrorMsg has no practical length limit.
            Me.columnErrorMsg.MaxLength = 2147483647
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTmpFENNODEX_AIMS_TradeImportRow() As TmpFENNODEX_AIMS_TradeImportRow
            ' The returned row is detached and holds default values. It joins the table only after
            ' AddTmpFENNODEX_AIMS_TradeImportRow.
            Return CType(Me.NewRow,TmpFENNODEX_AIMS_TradeImportRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow builds rows through this override, which is why the casts to
            ' TmpFENNODEX_AIMS_TradeImportRow in the Add and New methods succeed.
            Return New TmpFENNODEX_AIMS_TradeImportRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table creates, matching the type that
            ' NewRowFromBuilder returns.
            Return GetType(TmpFENNODEX_AIMS_TradeImportRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the ordinary DataTable RowChanged listeners are
            ' notified before the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, which saves creating an
            ' event-args object for every change when nobody listens.
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowChangedEvent) Is Nothing) Then
                ' e.Action tells handlers what kind of change it was, such as Add, Change or
                ' Commit, and the cast is safe because this table only ever creates typed rows.
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowChanged(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Fires before the change is applied; an exception thrown by any handler, base or
            ' typed, stops the change from happening.
            MyBase.OnRowChanging(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowChangingEvent) Is Nothing) Then
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowChanging(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this fires the row is in the Deleted state, so handlers reading its
            ' current column values get an exception and must ask for the Original version
            ' instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowDeleted(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, so its values can still be read here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowDeleting(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTmpFENNODEX_AIMS_TradeImportRow(ByVal row As TmpFENNODEX_AIMS_TradeImportRow)
            ' Rows.Remove deletes the row and accepts that change at once, so the row leaves the
            ' collection completely and no pending deletion is left to send to a database. Calling
            ' Delete on the row instead keeps it as a deleted row.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
