' Holds the order-detail table of the DsProUTFFo typed DataSet: 67 columns of string codes, dates,
' Decimal amounts, Double values, Short codes and Boolean flags, each also kept in a typed column
' field of the table. InitClass creates the columns in a fixed order, makes the pair qUTFTrnID and
' qUTFOrderID the primary key, and marks every column non-nullable. InitVars rebinds the same
' fields by name, and Clone relies on it for its copy. NewRow goes through NewRowFromBuilder, so
' every row is a sp_UTFGetOrderDetailsRow, and the four event overrides pass base row events on as
' typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UTFGetOrderDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetOrderDetailsRow)
            
            ''' <summary>
            ''' Builds one complete row from 67 values, one per column, and adds it to the table;
            ''' the returned row is already attached. Each parameter maps to a column only by its
            ''' position in the array below. Their order must therefore match the order in which
            ''' InitClass adds the columns, not the column names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetOrderDetailsRow(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qAgentCode As String, ByVal qCampaignCode As String, ByVal qChargeCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal ExpSettleDate As Date, ByVal SettleDate As Date, ByVal SettleMethod As String, ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal ReconKey As String, ByVal OrderCurr As String, ByVal OrderUnit As Decimal, ByVal OrderProceed As Decimal, ByVal OrderExRate As Double, ByVal TranPrice As Double, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal TranCost As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal CommAdj As Decimal, ByVal SwitchFee As Decimal, ByVal TransferFee As Decimal, ByVal ExchgRateSF As Double, ByVal FCNetProceed As Decimal, ByVal ThirdPartyRefId As String, ByVal EPFTransactionCode As String, ByVal ReleaseControl As String, ByVal FullRedemption As Boolean, ByVal Remarks As String, ByVal Uploaded As String, ByVal ErrDesc As String, ByVal qBreachID As String, ByVal qApprovalID As String, ByVal ApprovedDate As Date, ByVal qUTFGroupID As String, ByVal qOrderBreachID As String, ByVal ExcludeCost As Boolean, ByVal SettleGroup As String, ByVal PRSContributeType As Short, ByVal SwitchType As Short, ByVal SwithcInPerc As Double, ByVal RptSendStatus As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal CancelDate As Date, ByVal CancelBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal FundName As String, ByVal FundPrefixMap As String, ByVal StockName As String) As sp_UTFGetOrderDetailsRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row cannot
                ' fail. The row stays detached, outside Rows, until the Rows.Add below succeeds.
                Dim rowsp_UTFGetOrderDetailsRow As sp_UTFGetOrderDetailsRow = CType(Me.NewRow,sp_UTFGetOrderDetailsRow)
                ' Position 0 is qUTFTrnID and position 66 is StockName. If two values of the same
                ' type trade places, the swap goes unnoticed; if the types differ, the assignment
                ' fails when a value cannot be converted. The Date, Decimal, Double, Short and
                ' Boolean parameters are value types. Passing Nothing for one gives its default,
                ' such as 0, False or Date 0001-01-01, never DBNull.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, FundName, FundPrefixMap, StockName}
                ' Setting ItemArray writes every column in one step, and an array longer than the
                ' column list is refused. A Nothing element leaves that column at its default,
                ' which is DBNull here because InitClass sets no DefaultValue. A string longer
                ' than its column's MaxLength, such as a three-character qTrnCode against its
                ' limit of 2, raises an exception before the row can join the table.
                rowsp_UTFGetOrderDetailsRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the table's rules. A String argument of Nothing leaves DBNull
                ' in a column that disallows null. A qUTFTrnID/qUTFOrderID pair already present
                ' breaks Constraint1. Either way an exception is thrown and the row is not added.
                Me.Rows.Add(rowsp_UTFGetOrderDetailsRow)
                Return rowsp_UTFGetOrderDetailsRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the two-part primary key set in InitClass and returns Nothing when
            ''' no row holds that pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As sp_UTFGetOrderDetailsRow
                ' Rows.Find needs the table's PrimaryKey, which Constraint1 supplies, and takes
                ' the values in key column order: transaction ID first, then order ID. Looking up
                ' ("1001","55") does not match a row stored as ("55","1001"). String matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),sp_UTFGetOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's schema (columns, constraints and settings) without
            ''' rows, typed as this class so callers can cast it back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone obtains its fresh instance from CreateInstance, which is why this
                ' cast to the typed class holds.
                Dim cln As sp_UTFGetOrderDetailsDataTable = CType(MyBase.Clone,sp_UTFGetOrderDetailsDataTable)
                ' Rebinds the clone's typed column fields by name to the columns the clone holds
                ' after the base copy. This makes each field on the copy refer to the copy's own
                ' columns rather than to any others.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base DataTable operations such as Clone call this to get a blank instance of the
            ''' typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UTFGetOrderDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Points each typed column field at the column of the same name already in the table.
            ''' The names must match those used in InitClass exactly. A lookup for a name that is
            ''' not present returns Nothing, so a misspelt name leaves its field Nothing instead of
            ''' raising an error here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups go by name, not position, so the rebinding holds even if the columns sit
                ' at different ordinals than InitClass gave them.
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleMethod = MyBase.Columns("SettleMethod")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnReconKey = MyBase.Columns("ReconKey")
                Me.columnOrderCurr = MyBase.Columns("OrderCurr")
                Me.columnOrderUnit = MyBase.Columns("OrderUnit")
                Me.columnOrderProceed = MyBase.Columns("OrderProceed")
                Me.columnOrderExRate = MyBase.Columns("OrderExRate")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnTranUnit = MyBase.Columns("TranUnit")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnTranCost = MyBase.Columns("TranCost")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
                Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
                Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnBankCharges = MyBase.Columns("BankCharges")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnSwitchFee = MyBase.Columns("SwitchFee")
                Me.columnTransferFee = MyBase.Columns("TransferFee")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnFCNetProceed = MyBase.Columns("FCNetProceed")
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnFullRedemption = MyBase.Columns("FullRedemption")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnqBreachID = MyBase.Columns("qBreachID")
                Me.columnqApprovalID = MyBase.Columns("qApprovalID")
                Me.columnApprovedDate = MyBase.Columns("ApprovedDate")
                Me.columnqUTFGroupID = MyBase.Columns("qUTFGroupID")
                Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
                Me.columnExcludeCost = MyBase.Columns("ExcludeCost")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnPRSContributeType = MyBase.Columns("PRSContributeType")
                Me.columnSwitchType = MyBase.Columns("SwitchType")
                Me.columnSwithcInPerc = MyBase.Columns("SwithcInPerc")
                Me.columnRptSendStatus = MyBase.Columns("RptSendStatus")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnCancelDate = MyBase.Columns("CancelDate")
                Me.columnCancelBy = MyBase.Columns("CancelBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            ''' <summary>
            ''' Creates and attaches the 67 columns, then adds the key constraint, then sets the
            ''' null and length rules. The order of the Columns.Add calls fixes each column's
            ''' ordinal, and the ItemArray built in Addsp_UTFGetOrderDetailsRow depends on those
            ''' ordinals.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child XML element of each
                ' row. The Nothing argument gives no expression, so every value is stored rather
                ' than computed.
                Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUTFOrderID = New Global.System.Data.DataColumn("qUTFOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFOrderID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnqChargeCode = New Global.System.Data.DataColumn("qChargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargeCode)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExpSettleDate = New Global.System.Data.DataColumn("ExpSettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpSettleDate)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleMethod = New Global.System.Data.DataColumn("SettleMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleMethod)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnReconKey = New Global.System.Data.DataColumn("ReconKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReconKey)
                Me.columnOrderCurr = New Global.System.Data.DataColumn("OrderCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderCurr)
                ' Decimal columns keep exact base-10 values, so 0.1 + 0.2 stays exactly 0.3. The
                ' Double columns, such as OrderExRate and TranPrice, can carry binary rounding
                ' error, so comparing them for exact equality is fragile.
                Me.columnOrderUnit = New Global.System.Data.DataColumn("OrderUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnit)
                Me.columnOrderProceed = New Global.System.Data.DataColumn("OrderProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderProceed)
                Me.columnOrderExRate = New Global.System.Data.DataColumn("OrderExRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderExRate)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnTranCost = New Global.System.Data.DataColumn("TranCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetInvAmt)
                Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRate)
                Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontCharge)
                Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnSwitchFee = New Global.System.Data.DataColumn("SwitchFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFee)
                Me.columnTransferFee = New Global.System.Data.DataColumn("TransferFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferFee)
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnFCNetProceed = New Global.System.Data.DataColumn("FCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCNetProceed)
                Me.columnThirdPartyRefId = New Global.System.Data.DataColumn("ThirdPartyRefId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnEPFTransactionCode = New Global.System.Data.DataColumn("EPFTransactionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnReleaseControl = New Global.System.Data.DataColumn("ReleaseControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                Me.columnFullRedemption = New Global.System.Data.DataColumn("FullRedemption", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnqBreachID = New Global.System.Data.DataColumn("qBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachID)
                Me.columnqApprovalID = New Global.System.Data.DataColumn("qApprovalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqApprovalID)
                Me.columnApprovedDate = New Global.System.Data.DataColumn("ApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovedDate)
                Me.columnqUTFGroupID = New Global.System.Data.DataColumn("qUTFGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFGroupID)
                Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderBreachID)
                Me.columnExcludeCost = New Global.System.Data.DataColumn("ExcludeCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcludeCost)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                ' Short columns accept only -32768 to 32767. A larger whole number passed into one
                ' fails conversion instead of wrapping around.
                Me.columnPRSContributeType = New Global.System.Data.DataColumn("PRSContributeType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnSwitchType = New Global.System.Data.DataColumn("SwitchType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchType)
                Me.columnSwithcInPerc = New Global.System.Data.DataColumn("SwithcInPerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwithcInPerc)
                Me.columnRptSendStatus = New Global.System.Data.DataColumn("RptSendStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptSendStatus)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnCancelDate = New Global.System.Data.DataColumn("CancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnCancelBy = New Global.System.Data.DataColumn("CancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefixMap)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' The final True makes this unique constraint the table's primary key, which
                ' Rows.Find in FindByqUTFTrnIDqUTFOrderID depends on. The key is the pair, so
                ' ("1001","A") and ("1001","B") can coexist, but a second ("1001","A") is
                ' rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' From here on every column is made non-nullable, so a row can join the table only
                ' when all 67 columns hold a real value. Loading data that contains database nulls
                ' into this table fails for the same reason while constraints are enforced.
                Me.columnqUTFTrnID.AllowDBNull = false
                ' MaxLength counts characters, so a qUTFTrnID of 19 characters is accepted and one
                ' of 20 is rejected. MaxLength applies only to String columns; the Date, numeric
                ' and Boolean columns get only the null rule.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' With a limit of 2, qTrnCode fits a value such as "AB", and any longer string is
                ' rejected when the row is set or added.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.MaxLength = 15
                Me.columnqChargeCode.AllowDBNull = false
                Me.columnqChargeCode.MaxLength = 5
                ' Date columns cannot be null either, so a record must carry some date in each.
                ' Through Addsp_UTFGetOrderDetailsRow, a Nothing argument arrives as 0001-01-01
                ' and passes this rule.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnExpSettleDate.AllowDBNull = false
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettleMethod.AllowDBNull = false
                Me.columnSettleMethod.MaxLength = 20
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnReconKey.AllowDBNull = false
                Me.columnReconKey.MaxLength = 15
                Me.columnOrderCurr.AllowDBNull = false
                Me.columnOrderCurr.MaxLength = 3
                ' Zero is a valid value for the numeric columns; only a missing value is refused.
                Me.columnOrderUnit.AllowDBNull = false
                Me.columnOrderProceed.AllowDBNull = false
                Me.columnOrderExRate.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnTranUnit.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnTranCost.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnNetInvAmt.AllowDBNull = false
                Me.columnUpfrontRate.AllowDBNull = false
                Me.columnUpfrontCharge.AllowDBNull = false
                Me.columnCpgUpFrAmt.AllowDBNull = false
                Me.columnUpfrontRebate.AllowDBNull = false
                Me.columnBankCharges.AllowDBNull = false
                Me.columnGSTAmount.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnCpgCommAmt.AllowDBNull = false
                Me.columnCommAdj.AllowDBNull = false
                Me.columnSwitchFee.AllowDBNull = false
                Me.columnTransferFee.AllowDBNull = false
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnFCNetProceed.AllowDBNull = false
                Me.columnThirdPartyRefId.AllowDBNull = false
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnFullRedemption.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so Remarks and ErrDesc have no practical length
                ' limit, unlike the short string columns around them.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnUploaded.AllowDBNull = false
                Me.columnUploaded.MaxLength = 2
                Me.columnErrDesc.AllowDBNull = false
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnqBreachID.AllowDBNull = false
                Me.columnqBreachID.MaxLength = 19
                Me.columnqApprovalID.AllowDBNull = false
                Me.columnqApprovalID.MaxLength = 19
                Me.columnApprovedDate.AllowDBNull = false
                Me.columnqUTFGroupID.AllowDBNull = false
                Me.columnqUTFGroupID.MaxLength = 20
                Me.columnqOrderBreachID.AllowDBNull = false
                Me.columnqOrderBreachID.MaxLength = 19
                Me.columnExcludeCost.AllowDBNull = false
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnPRSContributeType.AllowDBNull = false
                Me.columnSwitchType.AllowDBNull = false
                Me.columnSwithcInPerc.AllowDBNull = false
                Me.columnRptSendStatus.AllowDBNull = false
                Me.columnRptSendStatus.MaxLength = 2
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnCancelDate.AllowDBNull = false
                Me.columnCancelBy.AllowDBNull = false
                Me.columnCancelBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnFundPrefixMap.AllowDBNull = false
                Me.columnFundPrefixMap.MaxLength = 20
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Hands out a typed row with this table's schema whose values are all DBNull and which
            ''' is not yet in Rows. Fill every column before passing it to Rows.Add, or the non-null
            ''' rules reject it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UTFGetOrderDetailsRow() As sp_UTFGetOrderDetailsRow
                Return CType(Me.NewRow,sp_UTFGetOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this override, so every row the table creates is the typed
            ''' class. All the CType casts to sp_UTFGetOrderDetailsRow in this class depend on this.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_UTFGetOrderDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base DataTable, so row arrays the base class creates
            ''' can use the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_UTFGetOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has taken effect. Calling the base first raises the untyped
            ''' RowChanged event, so plain DataTable handlers see the change before typed handlers
            ''' do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checking for subscribers first avoids creating the event argument when nobody
                ' listens; RaiseEvent alone would do nothing without handlers anyway.
                If (Not (Me.sp_UTFGetOrderDetailsRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers what happened to the row, for example an add, a
                    ' change, a commit or a rollback. The cast cannot fail because
                    ' NewRowFromBuilder produces every row of this table.
                    RaiseEvent sp_UTFGetOrderDetailsRowChanged(Me, New sp_UTFGetOrderDetailsRowChangeEvent(CType(e.Row,sp_UTFGetOrderDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change takes effect. An exception thrown by any handler, base or
            ''' typed, stops the change from being applied, which makes this the place for
            ''' validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UTFGetOrderDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetOrderDetailsRowChanging(Me, New sp_UTFGetOrderDetailsRowChangeEvent(CType(e.Row,sp_UTFGetOrderDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' In a Deleted handler a row that had been loaded or accepted is in the Deleted state.
            ''' Reading its fields with the default version throws there, so handlers must request
            ''' the Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UTFGetOrderDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetOrderDetailsRowDeleted(Me, New sp_UTFGetOrderDetailsRowChangeEvent(CType(e.Row,sp_UTFGetOrderDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is deleted, while its current values can still be read. As in
            ''' the other overrides, base handlers run before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UTFGetOrderDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetOrderDetailsRowDeleting(Me, New sp_UTFGetOrderDetailsRowChangeEvent(CType(e.Row,sp_UTFGetOrderDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the table entirely, instead of marking it Deleted as
            ''' DataRow.Delete would. A later data adapter update therefore sees no pending delete
            ''' for it. Passing a row that is not in this table causes an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UTFGetOrderDetailsRow(ByVal row As sp_UTFGetOrderDetailsRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
