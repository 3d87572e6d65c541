Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
        
        Private columnqUTFTrnID As Global.System.Data.DataColumn
        
        Private columnqUTFOrderID As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqAgentCode As Global.System.Data.DataColumn
        
        Private columnqCampaignCode As Global.System.Data.DataColumn
        
        Private columnqChargeCode As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnValueDate As Global.System.Data.DataColumn
        
        Private columnExpSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleMethod As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnReconKey As Global.System.Data.DataColumn
        
        Private columnOrderCurr As Global.System.Data.DataColumn
        
        Private columnOrderUnit As Global.System.Data.DataColumn
        
        Private columnOrderProceed As Global.System.Data.DataColumn
        
        Private columnOrderExRate As Global.System.Data.DataColumn
        
        Private columnTranPrice As Global.System.Data.DataColumn
        
        Private columnTranUnit As Global.System.Data.DataColumn
        
        Private columnGrossProceed As Global.System.Data.DataColumn
        
        Private columnTranCost As Global.System.Data.DataColumn
        
        Private columnNetProceed As Global.System.Data.DataColumn
        
        Private columnNetInvAmt As Global.System.Data.DataColumn
        
        Private columnUpfrontRate As Global.System.Data.DataColumn
        
        Private columnUpfrontCharge As Global.System.Data.DataColumn
        
        Private columnCpgUpFrAmt As Global.System.Data.DataColumn
        
        Private columnUpfrontRebate As Global.System.Data.DataColumn
        
        Private columnBankCharges As Global.System.Data.DataColumn
        
        Private columnGSTAmount As Global.System.Data.DataColumn
        
        Private columnBaseCommRate As Global.System.Data.DataColumn
        
        Private columnBaseCommAmt As Global.System.Data.DataColumn
        
        Private columnCpgCommAmt As Global.System.Data.DataColumn
        
        Private columnCommAdj As Global.System.Data.DataColumn
        
        Private columnSwitchFee As Global.System.Data.DataColumn
        
        Private columnTransferFee As Global.System.Data.DataColumn
        
        Private columnExchgRateSF As Global.System.Data.DataColumn
        
        Private columnFCNetProceed As Global.System.Data.DataColumn
        
        Private columnThirdPartyRefId As Global.System.Data.DataColumn
        
        Private columnEPFTransactionCode As Global.System.Data.DataColumn
        
        Private columnReleaseControl As Global.System.Data.DataColumn
        
        Private columnFullRedemption As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnUploaded As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnqBreachID As Global.System.Data.DataColumn
        
        Private columnqApprovalID As Global.System.Data.DataColumn
        
        Private columnApprovedDate As Global.System.Data.DataColumn
        
        Private columnqUTFGroupID As Global.System.Data.DataColumn
        
        Private columnqOrderBreachID As Global.System.Data.DataColumn
        
        Private columnExcludeCost As Global.System.Data.DataColumn
        
        Private columnSettleGroup As Global.System.Data.DataColumn
        
        Private columnPRSContributeType As Global.System.Data.DataColumn
        
        Private columnSwitchType As Global.System.Data.DataColumn
        
        Private columnSwithcInPerc As Global.System.Data.DataColumn
        
        Private columnRptSendStatus As Global.System.Data.DataColumn
        
        Private columnDealerKeyInDate As Global.System.Data.DataColumn
        
        Private columnDealerKeyInBy As Global.System.Data.DataColumn
        
        Private columnCancelDate As Global.System.Data.DataColumn
        
        Private columnCancelBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnAgentName As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetFoUTFTranApprovalByTradeDateRowChanging As pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetFoUTFTranApprovalByTradeDateRowChanged As pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetFoUTFTranApprovalByTradeDateRowDeleting As pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetFoUTFTranApprovalByTradeDateRowDeleted As pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetFoUTFTranApprovalByTradeDateRow(ByVal row As pGetFoUTFTranApprovalByTradeDateRow)
            Me.Rows.Add(row)
        End Sub
        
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
                    ByVal StockName As String,  _
                    ByVal AgentName As String) As pGetFoUTFTranApprovalByTradeDateRow
            Dim rowpGetFoUTFTranApprovalByTradeDateRow As pGetFoUTFTranApprovalByTradeDateRow = CType(Me.NewRow,pGetFoUTFTranApprovalByTradeDateRow)
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, qCompanyID, FundName, StockName, AgentName}
            rowpGetFoUTFTranApprovalByTradeDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetFoUTFTranApprovalByTradeDateRow)
            Return rowpGetFoUTFTranApprovalByTradeDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As pGetFoUTFTranApprovalByTradeDateRow
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),pGetFoUTFTranApprovalByTradeDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pGetFoUTFTranApprovalByTradeDateDataTable = CType(MyBase.Clone,pGetFoUTFTranApprovalByTradeDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pGetFoUTFTranApprovalByTradeDateDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnAgentName = MyBase.Columns("AgentName")
        End Sub
        
    End Class
    
End Class
End Namespace
