Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class FoUTFPositionTrnHstDataTable
            Inherits TypedTableBase(Of FoUTFPositionTrnHstRow)
            
            ''' <summary>
            ''' Defines an in-memory typed table of 69 columns whose rows are keyed by HistoryDate,
            ''' qUTFTrnID and qUTFOrderID. InitClass builds the schema. It creates each DataColumn
            ''' in a fixed order, stores it in a matching field and makes the three key columns a
            ''' primary key. It also marks every column non-null and caps the length of the string
            ''' columns. Rows come from NewRow through NewRowFromBuilder, so they are of the typed
            ''' row class. AddFoUTFPositionTrnHstRow fills a row by column position and adds it, and
            ''' FindByHistoryDateqUTFTrnIDqUTFOrderID looks one up by that key. Clone relies on
            ''' CreateInstance and then InitVars to rebind the column fields, and the three
            ''' row-event overrides forward each base event to a matching typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoUTFPositionTrnHstRow(ByVal HistoryDate As Date, ByVal qUTFTrnID As String, ByVal qUTFOrderID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qAgentCode As String, ByVal qCampaignCode As String, ByVal qChargeCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal ExpSettleDate As Date, ByVal SettleDate As Date, ByVal SettleMethod As String, ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal ReconKey As String, ByVal OrderCurr As String, ByVal OrderUnit As Decimal, ByVal OrderProceed As Decimal, ByVal OrderExRate As Double, ByVal TranPrice As Double, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal TranCost As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal BaseCommRate As Decimal, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal CommAdj As Decimal, ByVal SwitchFee As Decimal, ByVal TransferFee As Decimal, ByVal ExchgRateSF As Double, ByVal FCNetProceed As Decimal, ByVal ThirdPartyRefId As String, ByVal EPFTransactionCode As String, ByVal ReleaseControl As String, ByVal FullRedemption As Boolean, ByVal Remarks As String, ByVal Uploaded As String, ByVal ErrDesc As String, ByVal qBreachID As String, ByVal qApprovalID As String, ByVal ApprovedDate As Date, ByVal qUTFGroupID As String, ByVal qOrderBreachID As String, ByVal ExcludeCost As Boolean, ByVal SettleGroup As String, ByVal PRSContributeType As Short, ByVal SwitchType As Short, ByVal SwithcInPerc As Double, ByVal RptSendStatus As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal CancelDate As Date, ByVal CancelBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qGroupEmailID As String, ByVal GroupDate As Date, ByVal GroupBy As String, ByVal Mode As String) As FoUTFPositionTrnHstRow
                ' The cast succeeds because NewRowFromBuilder builds a FoUTFPositionTrnHstRow.
                ' Changing that override would make this CType fail.
                Dim rowFoUTFPositionTrnHstRow As FoUTFPositionTrnHstRow = CType(Me.NewRow,FoUTFPositionTrnHstRow)
                ' Boolean columns (FullRedemption, ExcludeCost) and Short columns
                ' (PRSContributeType, SwitchType) are typed here by the parameters, so a value of
                ' the wrong type is caught by the compiler, not by the table.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, qGroupEmailID, GroupDate, GroupBy, Mode}
                ' The array is assigned by position, not by name, so its 69 entries must follow
                ' the column order set in InitClass. Inserting or reordering a parameter without
                ' matching the Columns.Add order puts values into the wrong columns, or fails when
                ' a value cannot convert to that column's type.
                rowFoUTFPositionTrnHstRow.ItemArray = columnValuesArray
                ' Adding checks the null rules, the column length limits and the unique key. On a
                ' duplicate key or a missing value it throws and the row is not added. On success
                ' it raises RowChanging and RowChanged with Action Add, which in turn raise the
                ' typed events.
                Me.Rows.Add(rowFoUTFPositionTrnHstRow)
                ' The row returned is the same object now held in Rows, so later changes made
                ' through it update the table directly. Its RowState stays Added until
                ' AcceptChanges is called on the row, the table or the DataSet, so a data adapter
                ' update would still treat it as a new record.
                Return rowFoUTFPositionTrnHstRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass made the three columns the PrimaryKey; on a
            ''' table with no primary key it throws MissingPrimaryKeyException. The lookup goes
            ''' through the key's index rather than scanning every row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByHistoryDateqUTFTrnIDqUTFOrderID(ByVal HistoryDate As Date, ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As FoUTFPositionTrnHstRow
                ' The values must be given in key order: HistoryDate, qUTFTrnID, qUTFOrderID.
                ' Returns Nothing when no row matches. HistoryDate must match exactly, including
                ' any time part. String matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {HistoryDate, qUTFTrnID, qUTFOrderID}),FoUTFPositionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The clone holds the columns, the key constraint and each column's AllowDBNull and
            ''' MaxLength settings, but no rows and no parent DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone replaces the columns built by CreateInstance with copies of this
                ' table's schema, so the typed column fields still point at the discarded columns.
                ' InitVars rebinds them by name; without it, the typed accessors on the clone
                ' would use columns that are not in its Columns collection.
                Dim cln As FoUTFPositionTrnHstDataTable = CType(MyBase.Clone,FoUTFPositionTrnHstDataTable)
                ' InitVars must run after MyBase.Clone has returned, because only then do the
                ' cloned columns exist to be looked up by name.
                cln.InitVars
                ' The clone is returned as DataTable to match the base signature, so callers cast
                ' it back to FoUTFPositionTrnHstDataTable to reach the typed members.
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone casts the base result with CType, so this must return this typed table;
            ''' returning a plain DataTable would make that cast throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this to obtain an instance of the typed table
                ' rather than a plain DataTable.
                Return New FoUTFPositionTrnHstDataTable()
            End Function
            
            ''' <summary>
            ''' InitVars creates no columns and only reads ones that already exist, so it is useful
            ''' only on a table whose schema is already built, such as the result of MyBase.Clone in
            ''' Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name. A name that does not match the one used in InitClass
                ' leaves the field as Nothing without any error, and the failure only shows later
                ' when that column is used.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                ' The three key fields are bound first, in the same order as the key constraint
                ' and the parameters of FindByHistoryDateqUTFTrnIDqUTFOrderID.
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
                Me.columnqGroupEmailID = MyBase.Columns("qGroupEmailID")
                Me.columnGroupDate = MyBase.Columns("GroupDate")
                Me.columnGroupBy = MyBase.Columns("GroupBy")
                ' Mode is the last of the 69 lookups and matches the last Columns.Add in
                ' InitClass, so every field set there is also reset here.
                Me.columnMode = MyBase.Columns("Mode")
            End Sub
            
            ''' <summary>
            ''' InitClass creates new DataColumn objects, so it suits only a table with no columns
            ''' yet. On a table that already has them, the first Columns.Add would throw
            ''' DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's ordinal.
                ' AddFoUTFPositionTrnHstRow and any ItemArray use depend on that order, so a new
                ' column must be placed to match the value arrays.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                ' Each DataColumn gets a name and a CLR type. Nothing as the expression means the
                ' column stores values rather than computing them. MappingType.Element makes
                ' WriteXml write the column as a child element of the row. HistoryDate is ordinal
                ' 0, qUTFTrnID ordinal 1, and so on up to Mode at ordinal 68.
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUTFOrderID = New DataColumn("qUTFOrderID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFOrderID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqCampaignCode = New DataColumn("qCampaignCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnqChargeCode = New DataColumn("qChargeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargeCode)
                ' TradeDate, ValueDate, ExpSettleDate and SettleDate are four separate Date
                ' columns with no rule tying them together, so nothing here checks that one falls
                ' on or after another.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExpSettleDate = New DataColumn("ExpSettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpSettleDate)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleMethod = New DataColumn("SettleMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleMethod)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnReconKey = New DataColumn("ReconKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReconKey)
                Me.columnOrderCurr = New DataColumn("OrderCurr", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderCurr)
                ' Unit and amount columns use Decimal, which stores base-10 fractions exactly. For
                ' example, 0.1 plus 0.2 gives exactly 0.3 as Decimal but not as Double.
                Me.columnOrderUnit = New DataColumn("OrderUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnit)
                Me.columnOrderProceed = New DataColumn("OrderProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderProceed)
                ' OrderExRate and TranPrice are Double, unlike the Decimal amounts. In Visual
                ' Basic, TranPrice * TranUnit gives a Double, so storing that result in a Decimal
                ' column converts it back and may differ from the exact decimal product in its
                ' last digits.
                Me.columnOrderExRate = New DataColumn("OrderExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderExRate)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnTranUnit = New DataColumn("TranUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnTranCost = New DataColumn("TranCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnNetInvAmt = New DataColumn("NetInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetInvAmt)
                ' UpfrontRate is Double while BaseCommRate further down is Decimal, so code that
                ' handles both rates has to convert between the two types.
                Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRate)
                Me.columnUpfrontCharge = New DataColumn("UpfrontCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontCharge)
                Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnUpfrontRebate = New DataColumn("UpfrontRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnBankCharges = New DataColumn("BankCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnGSTAmount = New DataColumn("GSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnCommAdj = New DataColumn("CommAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnSwitchFee = New DataColumn("SwitchFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFee)
                Me.columnTransferFee = New DataColumn("TransferFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferFee)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnFCNetProceed = New DataColumn("FCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCNetProceed)
                Me.columnThirdPartyRefId = New DataColumn("ThirdPartyRefId", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnEPFTransactionCode = New DataColumn("EPFTransactionCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnReleaseControl = New DataColumn("ReleaseControl", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                ' FullRedemption is Boolean and, once AllowDBNull is false below, it can hold only
                ' True or False, with no third state for an unknown value. ExcludeCost follows the
                ' same rule.
                Me.columnFullRedemption = New DataColumn("FullRedemption", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New DataColumn("ErrDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnqBreachID = New DataColumn("qBreachID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachID)
                Me.columnqApprovalID = New DataColumn("qApprovalID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqApprovalID)
                Me.columnApprovedDate = New DataColumn("ApprovedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovedDate)
                Me.columnqUTFGroupID = New DataColumn("qUTFGroupID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFGroupID)
                Me.columnqOrderBreachID = New DataColumn("qOrderBreachID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderBreachID)
                Me.columnExcludeCost = New DataColumn("ExcludeCost", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcludeCost)
                Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                ' PRSContributeType and SwitchType are Short, so they hold -32768 through 32767.
                ' In a caller compiled with Option Strict Off, passing an Integer such as 40000 to
                ' the Short parameter of AddFoUTFPositionTrnHstRow throws OverflowException at the
                ' call.
                Me.columnPRSContributeType = New DataColumn("PRSContributeType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnSwitchType = New DataColumn("SwitchType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchType)
                Me.columnSwithcInPerc = New DataColumn("SwithcInPerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwithcInPerc)
                Me.columnRptSendStatus = New DataColumn("RptSendStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptSendStatus)
                ' The audit columns come in pairs of a Date and a String: DealerKeyInDate and
                ' DealerKeyInBy, CancelDate and CancelBy, KeyInDate and KeyInBy, and GroupDate and
                ' GroupBy.
                Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnCancelDate = New DataColumn("CancelDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnCancelBy = New DataColumn("CancelBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqGroupEmailID = New DataColumn("qGroupEmailID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGroupEmailID)
                Me.columnGroupDate = New DataColumn("GroupDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupDate)
                Me.columnGroupBy = New DataColumn("GroupBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupBy)
                Me.columnMode = New DataColumn("Mode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' After this call Columns.Count is 69, the length the ItemArray in
                ' AddFoUTFPositionTrnHstRow must have. An array longer than that throws
                ' ArgumentException.
                MyBase.Columns.Add(Me.columnMode)
                ' Passing true makes these three columns the table's PrimaryKey. Rows.Find in
                ' FindByHistoryDateqUTFTrnIDqUTFOrderID depends on that key. Adding a second row
                ' with the same HistoryDate, qUTFTrnID and qUTFOrderID throws ConstraintException
                ' while constraints are enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' No column in this table allows DBNull, including dates such as CancelDate and
                ' audit fields such as ErrDesc. Callers must therefore supply placeholder values
                ' rather than leave fields empty.
                Me.columnHistoryDate.AllowDBNull = false
                ' qUTFTrnID would be non-null in any case as a primary key column, because setting
                ' the PrimaryKey sets AllowDBNull to false on its columns. This line sets the same
                ' value.
                Me.columnqUTFTrnID.AllowDBNull = false
                ' IDs are limited to 19 characters. For example, a 20-character qUTFTrnID is
                ' rejected when it is stored in the row.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                ' qUTFOrderID has the same 19-character cap as qUTFTrnID. qBreachID, qApprovalID
                ' and qOrderBreachID further down have it too.
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode, ReleaseControl, Uploaded and RptSendStatus are limited to 2
                ' characters, so longer status text is rejected rather than cut short.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode, qAgentCode, qCampaignCode and ReconKey share a 15-character cap,
                ' while qStockCode just below allows 50.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqCampaignCode.AllowDBNull = false
                Me.columnqCampaignCode.MaxLength = 15
                Me.columnqChargeCode.AllowDBNull = false
                ' qChargeCode is capped at 5 characters, so a 6-character charge code throws
                ' ArgumentException when it is assigned to the row.
                Me.columnqChargeCode.MaxLength = 5
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnExpSettleDate.AllowDBNull = false
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettleMethod.AllowDBNull = false
                ' SettleMethod, qBankAccNo and qCPCode each allow up to 20 characters.
                Me.columnSettleMethod.MaxLength = 20
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnReconKey.AllowDBNull = false
                Me.columnReconKey.MaxLength = 15
                Me.columnOrderCurr.AllowDBNull = false
                ' At most 3 characters, so OrderCurr holds a three-letter currency code and
                ' nothing longer.
                Me.columnOrderCurr.MaxLength = 3
                ' The numeric columns have no MaxLength, only the non-null rule, so a missing
                ' amount, fee or rate has to be stored as 0 rather than DBNull.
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
                ' ThirdPartyRefId allows 50 characters and EPFTransactionCode allows 10.
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnFullRedemption.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue (2^31 - 1), so Remarks and ErrDesc have no
                ' practical length limit, unlike the short code columns.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnUploaded.AllowDBNull = false
                ' Uploaded shares the 2-character cap, so a one- or two-letter flag fits but a
                ' three-letter value such as "YES" throws ArgumentException.
                Me.columnUploaded.MaxLength = 2
                Me.columnErrDesc.AllowDBNull = false
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnqBreachID.AllowDBNull = false
                Me.columnqBreachID.MaxLength = 19
                Me.columnqApprovalID.AllowDBNull = false
                Me.columnqApprovalID.MaxLength = 19
                Me.columnApprovedDate.AllowDBNull = false
                Me.columnqUTFGroupID.AllowDBNull = false
                ' qUTFGroupID allows 20 characters, one more than the other ID columns, so a
                ' 20-character group ID fits here but would be rejected in qUTFOrderID.
                Me.columnqUTFGroupID.MaxLength = 20
                Me.columnqOrderBreachID.AllowDBNull = false
                Me.columnqOrderBreachID.MaxLength = 19
                Me.columnExcludeCost.AllowDBNull = false
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                ' The Short columns need no MaxLength because their range comes from the type;
                ' only the non-null rule is added.
                Me.columnPRSContributeType.AllowDBNull = false
                Me.columnSwitchType.AllowDBNull = false
                Me.columnSwithcInPerc.AllowDBNull = false
                Me.columnRptSendStatus.AllowDBNull = false
                Me.columnRptSendStatus.MaxLength = 2
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                ' The user columns DealerKeyInBy, CancelBy and KeyInBy allow 20 characters, while
                ' GroupBy further down allows 50.
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnCancelDate.AllowDBNull = false
                Me.columnCancelBy.AllowDBNull = false
                Me.columnCancelBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqGroupEmailID.AllowDBNull = false
                ' qGroupEmailID allows 20 characters, matching qUTFGroupID rather than the
                ' 19-character IDs.
                Me.columnqGroupEmailID.MaxLength = 20
                Me.columnGroupDate.AllowDBNull = false
                Me.columnGroupBy.AllowDBNull = false
                Me.columnGroupBy.MaxLength = 50
                Me.columnMode.AllowDBNull = false
                ' Mode allows 50 characters, the same as SettleGroup and GroupBy.
                Me.columnMode.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' A detached row does not yet count toward the unique key, so two such rows may share
            ''' a key. The duplicate throws only when the second one reaches Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoUTFPositionTrnHstRow() As FoUTFPositionTrnHstRow
                ' The row returned is detached, and every column holds DBNull because no default
                ' values are set. Each column must be filled before the row is passed to Rows.Add,
                ' or the non-null rules reject it.
                Return CType(Me.NewRow,FoUTFPositionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The table also calls this for rows it creates internally, such as when loading or
            ''' importing rows, so those rows are of the typed class as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this to build each row, so every row in this table is a
                ' FoUTFPositionTrnHstRow. The casts in NewFoUTFPositionTrnHstRow and
                ' AddFoUTFPositionTrnHstRow rely on this.
                Return New FoUTFPositionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Arrays that the base table creates for results, such as those from Select, are built
            ''' with this type, so such a result can be cast to FoUTFPositionTrnHstRow().
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type to create typed row arrays, so it must agree with
                ' the type built in NewRowFromBuilder.
                Return GetType(FoUTFPositionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so subscribers to the plain RowChanged event run
                ' before the typed event. The Nothing check only skips creating the event
                ' arguments when no handler is attached; RaiseEvent is already a no-op without
                ' handlers.
                MyBase.OnRowChanged(e)
                ' FoUTFPositionTrnHstRowChangedEvent is the backing field that Visual Basic
                ' creates for the FoUTFPositionTrnHstRowChanged event, and it is Nothing while no
                ' handler is attached.
                If (Not (Me.FoUTFPositionTrnHstRowChangedEvent) Is Nothing) Then
                    ' The typed arguments carry the same row object as e.Row, cast to the typed
                    ' row, together with the same Action, such as Add, Change or Commit.
                    RaiseEvent FoUTFPositionTrnHstRowChanged(Me, New FoUTFPositionTrnHstRowChangeEvent(CType(e.Row,FoUTFPositionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This runs before the change is applied. An exception thrown by a RowChanging or
                ' FoUTFPositionTrnHstRowChanging handler propagates and stops the change.
                MyBase.OnRowChanging(e)
                ' The typed Changing event is raised only after every plain RowChanging handler
                ' has returned without throwing.
                If (Not (Me.FoUTFPositionTrnHstRowChangingEvent) Is Nothing) Then
                    ' As in OnRowChanged, the row is cast from e.Row, which NewRowFromBuilder
                    ' makes the typed row class.
                    RaiseEvent FoUTFPositionTrnHstRowChanging(Me, New FoUTFPositionTrnHstRowChangeEvent(CType(e.Row,FoUTFPositionTrnHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed here is already marked deleted. Handlers of
                ' FoUTFPositionTrnHstRowDeleted can read its values only through
                ' DataRowVersion.Original; reading the current version throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                ' When Delete is called on a row that was added and never accepted, the row is
                ' removed from Rows at once. Any other deleted row stays in Rows with RowState
                ' Deleted until AcceptChanges.
                If (Not (Me.FoUTFPositionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoUTFPositionTrnHstRowDeleted(Me, New FoUTFPositionTrnHstRowChangeEvent(CType(e.Row,FoUTFPositionTrnHstRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
