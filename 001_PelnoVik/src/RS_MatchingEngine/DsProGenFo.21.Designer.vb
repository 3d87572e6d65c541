Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoIntBloombergAIMTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeFeed_ID() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TradeFeed_IDColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TradeFeed_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionNumber() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TransactionNumberColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TransactionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityProductKey() As Integer
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SecurityProductKeyColumn),Integer)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SecurityProductKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AsOfTradeDate() As Date
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.AsOfTradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.AsOfTradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordType() As Integer
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.RecordTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.RecordTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TraderAccountName() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TraderAccountNameColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TraderAccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityIdentifier() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SecurityIdentifierColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SecurityIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuySellCoverShortFlag() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.BuySellCoverShortFlagColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.BuySellCoverShortFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementDate() As Date
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SettlementDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SettlementDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.PriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Yield() As Double
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.YieldColumn),Double)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.YieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TradeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TradeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerAccountCounterParty() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.CustomerAccountCounterPartyColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.CustomerAccountCounterPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SettlementAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SettlementAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterestRepoInterest() As Double
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.AccruedInterestRepoInterestColumn),Double)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.AccruedInterestRepoInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementCurrencyRate() As Double
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SettlementCurrencyRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SettlementCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesExchangeCode() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SeriesExchangeCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SeriesExchangeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ticker() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TickerColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TickerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponStrikePrice() As Double
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.CouponStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.CouponStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementCurrencyISOCode() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SettlementCurrencyISOCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SettlementCurrencyISOCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDateExpirationDate() As Date
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.MaturityDateExpirationDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.MaturityDateExpirationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DaysToMaturity() As Integer
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.DaysToMaturityColumn),Integer)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.DaysToMaturityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrincipalLoanAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.PrincipalLoanAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.PrincipalLoanAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionCosts_Id() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TransactionCosts_IdColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TransactionCosts_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TypeColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterTicketNumber() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.MasterTicketNumberColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.MasterTicketNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionType() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TransactionTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TransactionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.RemarkColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadTime() As Date
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.UploadTimeColumn),Date)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.UploadTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalespersonLogin() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SalespersonLoginColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SalespersonLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoCTMPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoCTMPositionTrn As FoCTMPositionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCTMPositionTrn = CType(Me.Table,FoCTMPositionTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCTMID() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qCTMIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qCTMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBlockID() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qBlockIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qBlockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAllocationID() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qAllocationIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qAllocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerBIC() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.BrokerBICColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.BrokerBICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientBIC() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.ClientBICColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.ClientBICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealPrice() As Double
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.DealPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.DealPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Block_Quantity() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.Block_QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.Block_QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Block_GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.Block_GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.Block_GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Block_Commission() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.Block_CommissionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.Block_CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllocationQuantity() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.AllocationQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.AllocationQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllocationGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.AllocationGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.AllocationGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllocationNetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.AllocationNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.AllocationNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllocationCommission() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.AllocationCommissionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.AllocationCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.GSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.GSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccInt() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.AccIntColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.AccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchStatus() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.MatchStatusColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.MatchStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.SourceColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerRefNo() As String
            Get
                Return CType(Me(Me.tableFoCTMPositionTrn.BrokerRefNoColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMPositionTrn.BrokerRefNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
