Option Strict Off
Option Explicit On


Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoUTFPositionTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoUTFPositionTrnHstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwithcInPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwithcInPerc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RptSendStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRptSendStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGroupEmailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqGroupEmailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GroupDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GroupByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoUTFPositionTrnHstRow
            Get
                Return CType(Me.Rows(index),FoUTFPositionTrnHstRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoUTFPositionTrnHstRow(ByVal row As FoUTFPositionTrnHstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoUTFPositionTrnHstRow( _
                    ByVal HistoryDate As Date,  _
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
                    ByVal BaseCommRate As Decimal,  _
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
                    ByVal qGroupEmailID As String,  _
                    ByVal GroupDate As Date,  _
                    ByVal GroupBy As String,  _
                    ByVal Mode As String) As FoUTFPositionTrnHstRow
            Dim rowFoUTFPositionTrnHstRow As FoUTFPositionTrnHstRow = CType(Me.NewRow,FoUTFPositionTrnHstRow)
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, qGroupEmailID, GroupDate, GroupBy, Mode}
            rowFoUTFPositionTrnHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoUTFPositionTrnHstRow)
            Return rowFoUTFPositionTrnHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDateqUTFTrnIDqUTFOrderID(ByVal HistoryDate As Date, ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As FoUTFPositionTrnHstRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qUTFTrnID, qUTFOrderID}),FoUTFPositionTrnHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoUTFPositionTrnHstDataTable = CType(MyBase.Clone,FoUTFPositionTrnHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoUTFPositionTrnHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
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
            Me.columnMode = MyBase.Columns("Mode")
        End Sub
        
    End Class
    
End Class
End Namespace
