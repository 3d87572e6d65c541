' Holds a strongly typed table of order rows inside the DsProUTFFo dataset, with one typed field
' for each of its 76 columns. Rows come in two ways: as a prebuilt row, or as 76 separate values
' packed into a new row by column position. Lookups go through the table's primary key on
' qUTFTrnID. Clone and CreateInstance make sure copies of the table keep this typed class, and
' InitVars then points the cached column fields at the copy's own columns. Option Strict Off
' allows implicit narrowing conversions and late binding in this file, so conversion mistakes show
' up at run time rather than at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtDataTable
            Inherits TypedTableBase(Of sp_GetUTFOrderByFundHouseNTradeDtRow)
            
            ''' <summary>
            ''' The four row events below all use the same handler delegate type, so one handler
            ''' method can subscribe to any of them. The code that raises them lies outside this
            ''' file, so subscribers should not assume when, or whether, each one fires without
            ''' checking that code.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowChanging As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowChanged As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowDeleting As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowDeleted As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built and filled. It is normally obtained from
            ''' this table's NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetUTFOrderByFundHouseNTradeDtRow(ByVal row As sp_GetUTFOrderByFundHouseNTradeDtRow)
                ' DataRowCollection.Add throws ArgumentException if the row belongs to another
                ' table or is already in this one. It throws ConstraintException if the row breaks
                ' a unique or primary key constraint. In either case the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns the attached row. Every
            ''' parameter except the Strings is a value type (Date, Decimal, Double, Short, Integer,
            ''' Boolean), so this overload cannot store DBNull in those columns. Passing Nothing for
            ''' a Date stores Date.MinValue rather than a null. Callers that need null dates or
            ''' amounts should use NewRow and the single-row overload instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetUTFOrderByFundHouseNTradeDtRow( _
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
                        ByVal FundName As String,  _
                        ByVal StockName As String,  _
                        ByVal CurrentHolding As Decimal,  _
                        ByVal HolidayDate As Date,  _
                        ByVal InterSwitchFlag As Integer,  _
                        ByVal IntraSwitchPairCode As String,  _
                        ByVal IntraSwitchPairName As String,  _
                        ByVal TrnDesc As String,  _
                        ByVal PRSFlag As Boolean,  _
                        ByVal EPFFlag As Boolean,  _
                        ByVal StatusDesc As String,  _
                        ByVal GroupingFlag As Integer) As sp_GetUTFOrderByFundHouseNTradeDtRow
                ' NewRow gives a detached row shaped by this table's columns. The CType only
                ' succeeds because this table hands out rows of the typed class. Until Rows.Add
                ' runs, the row is not part of the table and is not visible to Find.
                Dim rowsp_GetUTFOrderByFundHouseNTradeDtRow As sp_GetUTFOrderByFundHouseNTradeDtRow = CType(Me.NewRow,sp_GetUTFOrderByFundHouseNTradeDtRow)
                ' The array lists all 76 parameters in the same order as the column fields bound
                ' in InitVars. The order matters, because the next line matches values to columns
                ' by position, not by name.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, FundName, StockName, CurrentHolding, HolidayDate, InterSwitchFlag, IntraSwitchPairCode, IntraSwitchPairName, TrnDesc, PRSFlag, EPFFlag, StatusDesc, GroupingFlag}
                ' ItemArray copies element i into column i and converts it to that column's
                ' DataType. If a column is ever added, removed or reordered, this array must
                ' change in step. Otherwise values land in the wrong columns, or a conversion
                ' fails. For example, swapping TradeDate and SettleMethod would try to store a
                ' Date in a String column and a String in a Date column. More values than columns
                ' throws ArgumentException, while fewer leaves the trailing columns at their
                ' defaults.
                rowsp_GetUTFOrderByFundHouseNTradeDtRow.ItemArray = columnValuesArray
                ' Constraint checks run here. A duplicate qUTFTrnID under a primary key raises
                ' ConstraintException, and the row stays detached. The returned reference is the
                ' same object that is now in Rows, so later edits through it change the table.
                Me.Rows.Add(rowsp_GetUTFOrderByFundHouseNTradeDtRow)
                Return rowsp_GetUTFOrderByFundHouseNTradeDtRow
            End Function
            
            ''' <summary>
            ''' Finds a row by its qUTFTrnID key value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As sp_GetUTFOrderByFundHouseNTradeDtRow
                ' Rows.Find matches the one-element array against the table's primary key columns.
                ' It returns Nothing when no row matches. It throws MissingPrimaryKeyException if
                ' the table has no primary key, and ArgumentException if the key has a different
                ' number of columns than the one value given. Deleted rows are not found.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),sp_GetUTFOrderByFundHouseNTradeDtRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy with the same schema and no rows, and the copy is still of this typed
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone builds the new table through CreateInstance below, which is why
                ' this cast to the typed table succeeds.
                Dim cln As sp_GetUTFOrderByFundHouseNTradeDtDataTable = CType(MyBase.Clone,sp_GetUTFOrderByFundHouseNTradeDtDataTable)
                ' The copied columns are new DataColumn objects. Without this call, the copy's
                ' column fields would not refer to its own Columns collection, so typed access on
                ' the clone would read the wrong columns or Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a blank instance of the same type, for
            ''' example during Clone. Returning the typed class here keeps copies typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetUTFOrderByFundHouseNTradeDtDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each column of Columns in its matching field so typed row accessors can reach
            ''' columns without a name lookup every time. It must run after the columns exist in the
            ''' collection, and again whenever a new instance gets its columns (as Clone does). That
            ''' way the fields always refer to this instance's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The by-name indexer of DataColumnCollection returns Nothing instead of throwing
                ' when no column has that name. So a renamed or missing column leaves its field
                ' Nothing, and nothing fails until that field is first used.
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
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnCurrentHolding = MyBase.Columns("CurrentHolding")
                Me.columnHolidayDate = MyBase.Columns("HolidayDate")
                Me.columnInterSwitchFlag = MyBase.Columns("InterSwitchFlag")
                Me.columnIntraSwitchPairCode = MyBase.Columns("IntraSwitchPairCode")
                Me.columnIntraSwitchPairName = MyBase.Columns("IntraSwitchPairName")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnPRSFlag = MyBase.Columns("PRSFlag")
                Me.columnEPFFlag = MyBase.Columns("EPFFlag")
                Me.columnStatusDesc = MyBase.Columns("StatusDesc")
                ' GroupingFlag is the 76th and last field bound here, matching the last value in
                ' the Add overload's array. Any new column needs a field line here as well as a
                ' position in that array.
                Me.columnGroupingFlag = MyBase.Columns("GroupingFlag")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
