' Defines the typed table that holds rows of a 67-column result, nested inside the DsProUTFFo data
' set and keyed by the pair qUTFTrnID and qUTFOrderID. InitClass builds the schema once. It adds
' each column with its .NET type, makes the key pair the primary key, and then forbids nulls and
' caps string lengths column by column. InitVars rebinds the typed column fields by name whenever
' the columns come from somewhere else, as they do after Clone. Rows enter through NewRow and the
' two Add overloads and are found by the two-part key. Each change is raised again as a strongly
' typed event, but only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
            Inherits TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
            
            ''' <summary>
            ''' Appends a row the caller has already built, usually taken from
            ''' NewpGetFoUTFTranApprovalByTradeDateRow and filled through its properties. The
            ''' table's rules are only enforced at this step. If any column is still DBNull, or the
            ''' qUTFTrnID and qUTFOrderID pair already exists, Rows.Add throws and the table is left
            ''' as it was. The DebuggerNonUserCode attribute makes the debugger step over this
            ''' member, as it does for every member here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetFoUTFTranApprovalByTradeDateRow(ByVal row As pGetFoUTFTranApprovalByTradeDateRow)
                ' Rows.Add also refuses a row that already belongs to a table. A row taken from
                ' another instance of this table has to be copied into a new row; it cannot be
                ' passed in directly.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row and appends it in one call, taking one argument per column in schema
            ''' order. Every column is declared non-nullable, so no column can be left unset this
            ''' way. The Date, Decimal, Double, Short and Boolean parameters are value types and
            ''' always carry some value; a value-type argument given as Nothing becomes that type's
            ''' default, such as zero or Date.MinValue, rather than a missing value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetFoUTFTranApprovalByTradeDateRow( _
                        ByVal qUTFTrnID As String,  _
                        ByVal qUTFOrderID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal qCampaignCode As String,  _
                        ByVal qChargeCode As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal ExpSettleDate As Date,  _
                        ByVal SettleDate As Date,  _
                        ByVal SettleMethod As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal qCPCode As String,  _
                        ByVal ReconKey As String,  _
                        ByVal OrderCurr As String,  _
                        ByVal OrderUnit As Decimal,  _
                        ByVal OrderProceed As Decimal,  _
                        ByVal OrderExRate As Double,  _
                        ByVal TranPrice As Double,  _
                        ByVal TranUnit As Decimal,  _
                        ByVal GrossProceed As Decimal,  _
                        ByVal TranCost As Decimal,  _
                        ByVal NetProceed As Decimal,  _
                        ByVal NetInvAmt As Decimal,  _
                        ByVal UpfrontRate As Double,  _
                        ByVal UpfrontCharge As Decimal,  _
                        ByVal CpgUpFrAmt As Decimal,  _
                        ByVal UpfrontRebate As Decimal,  _
                        ByVal BankCharges As Decimal,  _
                        ByVal GSTAmount As Decimal,  _
                        ByVal BaseCommRate As Double,  _
                        ByVal BaseCommAmt As Decimal,  _
                        ByVal CpgCommAmt As Decimal,  _
                        ByVal CommAdj As Decimal,  _
                        ByVal SwitchFee As Decimal,  _
                        ByVal TransferFee As Decimal,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal FCNetProceed As Decimal,  _
                        ByVal ThirdPartyRefId As String,  _
                        ByVal EPFTransactionCode As String,  _
                        ByVal ReleaseControl As String,  _
                        ByVal FullRedemption As Boolean,  _
                        ByVal Remarks As String,  _
                        ByVal Uploaded As String,  _
                        ByVal ErrDesc As String,  _
                        ByVal qBreachID As String,  _
                        ByVal qApprovalID As String,  _
                        ByVal ApprovedDate As Date,  _
                        ByVal qUTFGroupID As String,  _
                        ByVal qOrderBreachID As String,  _
                        ByVal ExcludeCost As Boolean,  _
                        ByVal SettleGroup As String,  _
                        ByVal PRSContributeType As Short,  _
                        ByVal SwitchType As Short,  _
                        ByVal SwithcInPerc As Double,  _
                        ByVal RptSendStatus As String,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal CancelDate As Date,  _
                        ByVal CancelBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal qCompanyID As String,  _
                        ByVal FundName As String,  _
                        ByVal StockName As String) As pGetFoUTFTranApprovalByTradeDateRow
                ' The base NewRow goes through the NewRowFromBuilder override below, so the new
                ' row is the typed row class and this cast matches. The row is still detached and
                ' holds DBNull in every column.
                Dim rowpGetFoUTFTranApprovalByTradeDateRow As pGetFoUTFTranApprovalByTradeDateRow = CType(Me.NewRow,pGetFoUTFTranApprovalByTradeDateRow)
                ' ItemArray assigns by position, not by name, so the order of this array must
                ' match the order in which InitClass adds the columns. For example, TradeDate is
                ' the ninth value and lands in the ninth column, TradeDate. If two String
                ' arguments were swapped here, such as qFundCode and qStockCode, each value would
                ' be stored in the other's column without any error.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, qCompanyID, FundName, StockName}
                ' Setting ItemArray checks each value's type and length against its column before
                ' the row is added. A string longer than its column's MaxLength is rejected at
                ' this point, for example four characters for OrderCurr, which is capped at three.
                rowpGetFoUTFTranApprovalByTradeDateRow.ItemArray = columnValuesArray
                ' The null and uniqueness checks run here. If the key pair already exists, the
                ' exception leaves the built row detached and the table unchanged.
                Me.Rows.Add(rowpGetFoUTFTranApprovalByTradeDateRow)
                ' The row returned is attached to the table. Later edits through its properties
                ' therefore raise the RowChanging and RowChanged notifications handled at the end
                ' of this class.
                Return rowpGetFoUTFTranApprovalByTradeDateRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the two-part primary key that Constraint1 declares. Arguments go
            ''' in key order, qUTFTrnID first. With a stored row keyed ("A", "B"), a call with ("A",
            ''' "B") returns that row, while ("B", "A") returns Nothing. A miss returns Nothing
            ''' rather than throwing, so callers must test the result before using it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As pGetFoUTFTranApprovalByTradeDateRow
                ' Rows.Find matches against the table's PrimaryKey columns in their declared
                ' order. It works only because InitClass marks Constraint1 as the primary key;
                ' with no primary key, Find throws instead of searching.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's structure with no rows, typed as this table class so
            ''' that callers can cast it back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone gets its new table from CreateInstance, which is why that
                ' override exists. Without it, the base would hand back a plain DataTable and this
                ' cast would fail.
                Dim cln As pGetFoUTFTranApprovalByTradeDateDataTable = CType(MyBase.Clone,pGetFoUTFTranApprovalByTradeDateDataTable)
                ' The clone's columns are new objects copied from this table. Its typed column
                ' fields must be rebound to its own columns by name, otherwise they would not
                ' refer to the columns the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base-class operations that need a fresh, empty table of the same kind, such as
            ''' Clone, produce this typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The new instance is empty here. Clone copies the structure into it afterwards
                ' and then calls InitVars on it.
                Return New pGetFoUTFTranApprovalByTradeDateDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every typed column field to the column of the same name in the current
            ''' Columns collection. It must run whenever columns arrive by any route other than
            ''' InitClass, as they do after Clone. Looking up a name that is not in the collection
            ''' returns Nothing, so the matching field becomes Nothing and any code that later reads
            ''' it fails then, not here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup is by name string. Renaming a column in InitClass therefore needs the
                ' same string changed on the matching line here, or the field would lose its
                ' column.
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
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch. It creates each column with its .NET type and adds
            ''' them in the order that the array in the second Add overload relies on. It then
            ''' declares the key, turns off nulls and sets length caps. It must run only once on a
            ''' table with no columns, because adding a second column with a name already in use
            ''' throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column passes Nothing as its expression, so each one holds stored values
                ' and none is computed. MappingType.Element means each value is written and read
                ' as an XML element, not as an attribute, when the table is serialized to XML.
                Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                ' qUTFOrderID is created second, directly after qUTFTrnID. Those two columns
                ' together form the key that Constraint1 declares further down.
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
                ' Date columns keep both the date and the time. Nothing here removes the time
                ' part, so a TradeDate at midday and a TradeDate at midnight on the same day are
                ' different values for comparisons and filters.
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
                ' Columns such as OrderUnit and OrderProceed are Decimal and hold base-ten values
                ' exactly. OrderExRate, TranPrice and the other Double columns use binary floating
                ' point, where a value such as 0.1 cannot be stored exactly, so equality tests on
                ' them should allow for rounding.
                Me.columnOrderUnit = New DataColumn("OrderUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnit)
                Me.columnOrderProceed = New DataColumn("OrderProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderProceed)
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
                Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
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
                ' FullRedemption, and ExcludeCost further down, are Boolean columns that also
                ' reject DBNull. Each one therefore reads as True or False, never as an unknown
                ' value.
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
                ' PRSContributeType and SwitchType are Short, which limits them to the range
                ' -32768 to 32767. An integer outside that range fails when it is assigned to
                ' either column.
                Me.columnPRSContributeType = New DataColumn("PRSContributeType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnSwitchType = New DataColumn("SwitchType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchType)
                Me.columnSwithcInPerc = New DataColumn("SwithcInPerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwithcInPerc)
                Me.columnRptSendStatus = New DataColumn("RptSendStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptSendStatus)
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
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' The final True argument makes Constraint1 the table's PrimaryKey as well as a
                ' uniqueness rule. Uniqueness applies to the pair of columns, not to each column
                ' alone. Rows keyed ("A", "1") and ("A", "2") can both exist, but a second ("A",
                ' "1") is refused. FindByqUTFTrnIDqUTFOrderID depends on this key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' Every column below is set to reject DBNull. A row from NewRow starts with DBNull
                ' in each column, so every column must be filled before Rows.Add accepts it; a
                ' single unset column makes the whole add throw.
                Me.columnqUTFTrnID.AllowDBNull = false
                ' MaxLength counts characters. With the cap of 19 used here and on the other ID
                ' columns, a 20-character qUTFTrnID is refused at assignment time.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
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
                ' The four date columns only forbid nulls and have no range check. Any Date value
                ' passes, including Date.MinValue, which is what a Date given as Nothing becomes.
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
                ' OrderCurr accepts at most three characters, so a value such as "ABCD" is refused
                ' when it is set. Shorter strings pass unchanged and are not padded.
                Me.columnOrderCurr.MaxLength = 3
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
                ' 2147483647 is Integer.MaxValue, which sets no practical length limit on Remarks.
                ' ErrDesc below uses the same value.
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
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                Me.columnFundName.AllowDBNull = false
                ' FundName and StockName have the largest finite caps in this table, 350 and 200
                ' characters. These caps are checked only when a value is assigned, so text longer
                ' than that is refused rather than cut short.
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with DBNull in every column. It stays outside the table
            ''' until it is passed to the first Add overload, and that call only succeeds once every
            ''' column has been given a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetFoUTFTranApprovalByTradeDateRow() As pGetFoUTFTranApprovalByTradeDateRow
                ' The cast matches because NewRow builds rows through NewRowFromBuilder, which
                ' returns the typed row class.
                Return CType(Me.NewRow,pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, so rows this table creates through NewRow, and
            ''' through the Add overload that uses it, are the typed row class that the casts in
            ''' this table expect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetFoUTFTranApprovalByTradeDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds. The base uses this type when it needs
            ''' to create an array of this table's rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' Calls the base handler first, so the untyped RowChanged event fires before the typed
            ''' one. It then raises the typed event with the row already cast, so handlers do not
            ''' have to cast the DataRow themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing until a handler is attached. When no handler
                ' is attached, the cast and the creation of a new event-args object are skipped.
                If (Not (Me.pGetFoUTFTranApprovalByTradeDateRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, for example Add or Change. One handler
                    ' can therefore tell a newly added row from an edited one.
                    RaiseEvent pGetFoUTFTranApprovalByTradeDateRowChanged(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied to the row. An exception thrown by a handler of the
            ''' typed event passes back through this method to the code making the change, which
            ''' stops that change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pGetFoUTFTranApprovalByTradeDateRowChangingEvent) Is Nothing) Then
                    ' The row passed to handlers still holds the state it had before the change.
                    RaiseEvent pGetFoUTFTranApprovalByTradeDateRowChanging(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the notification raised after a row is deleted. Handlers should not read
            ''' the row's current values, because DataRow refuses current-value access for rows in
            ''' the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pGetFoUTFTranApprovalByTradeDateRowDeletedEvent) Is Nothing) Then
                    ' The cast to the typed row still works after deletion, because the row object
                    ' keeps its class.
                    RaiseEvent pGetFoUTFTranApprovalByTradeDateRowDeleted(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
