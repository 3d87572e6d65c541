Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFFoListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFFoListingRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFFoListingRowDeleting As spUTFFoListingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFFoListingRowDeleted As spUTFFoListingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUTFFoListingRow(ByVal row As spUTFFoListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFFoListingRow( _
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
                    ByVal OrderUnit As Decimal,  _
                    ByVal OrderProceed As Decimal,  _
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
                    ByVal TrnDesc As String,  _
                    ByVal AccType As String,  _
                    ByVal TrnType As String,  _
                    ByVal TrnGroup As String,  _
                    ByVal Status As String,  _
                    ByVal CPName As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal StockCurrency As String) As spUTFFoListingRow
            Dim rowspUTFFoListingRow As spUTFFoListingRow = CType(Me.NewRow,spUTFFoListingRow)
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderUnit, OrderProceed, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, TrnDesc, AccType, TrnType, TrnGroup, Status, CPName, StockName, Description, StockCurrency}
            rowspUTFFoListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspUTFFoListingRow)
            Return rowspUTFFoListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As spUTFFoListingRow
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),spUTFFoListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUTFFoListingDataTable = CType(MyBase.Clone,spUTFFoListingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spUTFFoListingDataTable()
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
            Me.columnOrderUnit = MyBase.Columns("OrderUnit")
            Me.columnOrderProceed = MyBase.Columns("OrderProceed")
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
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            Me.columnAccType = MyBase.Columns("AccType")
            Me.columnTrnType = MyBase.Columns("TrnType")
            Me.columnTrnGroup = MyBase.Columns("TrnGroup")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnOrderUnit = New Global.System.Data.DataColumn("OrderUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderUnit)
            Me.columnOrderProceed = New Global.System.Data.DataColumn("OrderProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderProceed)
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
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnAccType = New Global.System.Data.DataColumn("AccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccType)
            Me.columnTrnType = New Global.System.Data.DataColumn("TrnType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnType)
            Me.columnTrnGroup = New Global.System.Data.DataColumn("TrnGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnGroup)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
            Me.columnqUTFTrnID.AllowDBNull = false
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
            Me.columnOrderUnit.AllowDBNull = false
            Me.columnOrderProceed.AllowDBNull = false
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
            Me.columnThirdPartyRefId.AllowDBNull = false
            Me.columnThirdPartyRefId.MaxLength = 50
            Me.columnEPFTransactionCode.AllowDBNull = false
            Me.columnEPFTransactionCode.MaxLength = 10
            Me.columnReleaseControl.AllowDBNull = false
            Me.columnReleaseControl.MaxLength = 2
            Me.columnFullRedemption.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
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
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
            Me.columnAccType.ReadOnly = true
            Me.columnAccType.MaxLength = 4
            Me.columnTrnType.ReadOnly = true
            Me.columnTrnType.MaxLength = 8
            Me.columnTrnGroup.ReadOnly = true
            Me.columnTrnGroup.MaxLength = 12
            Me.columnStatus.ReadOnly = true
            Me.columnStatus.MaxLength = 100
            Me.columnCPName.AllowDBNull = false
            Me.columnCPName.MaxLength = 150
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
    End Class
    
End Class
End Namespace
