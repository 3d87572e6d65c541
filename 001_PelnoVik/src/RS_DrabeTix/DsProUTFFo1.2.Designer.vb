Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_UTFGetInterSwitchViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.CPNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_UTFGetInterSwitchView.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'sp_UTFGetInterSwitchView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_UTFGetInterSwitchView.SettleDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleDateNull()
            Me(Me.tablesp_UTFGetInterSwitchView.SettleDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UTFGetOrderDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UTFGetOrderDetails = CType(Me.Table,sp_UTFGetOrderDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.SettleMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ReconKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderCurr() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.OrderCurrColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.OrderCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.OrderUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.OrderProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderExRate() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.OrderExRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.OrderExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.CommAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.TransferFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.FCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.FCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetOrderDetails.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetOrderDetails.UploadedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
