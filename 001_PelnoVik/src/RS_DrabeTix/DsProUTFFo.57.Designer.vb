Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_UTFGetOrderDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_UTFGetOrderDetails As sp_UTFGetOrderDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ExcludeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchType() As Short
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.SwitchTypeColumn),Short)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.SwitchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwithcInPerc() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.SwithcInPercColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.SwithcInPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptSendStatus() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.RptSendStatusColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.RptSendStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.CancelByColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.FundPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.FundPrefixMapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.StockNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pGetFoUTFTranApprovalByTradeDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetFoUTFTranApprovalByTradeDate As pGetFoUTFTranApprovalByTradeDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetFoUTFTranApprovalByTradeDate = CType(Me.Table,pGetFoUTFTranApprovalByTradeDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SettleMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ReconKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderCurr() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderCurrColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderExRate() As Double
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderExRateColumn),Double)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.OrderExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CommAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SwitchFeeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
