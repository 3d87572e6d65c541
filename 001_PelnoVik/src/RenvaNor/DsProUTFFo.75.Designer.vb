Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFIncomeDistEventRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastApprovedBy() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.LastApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.LastApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastApprovedDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.LastApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.LastApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCreateMethod() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.TranCreateMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.TranCreateMethodColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaUTFRSPOrderHstArchRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaUTFRSPOrderHstArch As aaUTFRSPOrderHstArchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFRSPOrderHstArch = CType(Me.Table,aaUTFRSPOrderHstArchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapTrnID() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.CapTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.CapTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFTrnID() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.UTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.UTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundPortfolioCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.qFundPortfolioCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.qFundPortfolioCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFStockCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.qUTFStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.qUTFStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSPID() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.RSPIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.RSPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IMNo() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.IMNoColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.IMNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPayAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.RegPayAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.RegPayAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCurr() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.PayCurrColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.PayCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwiftCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.SwiftCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.SwiftCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSPDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.RSPDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.RSPDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.StatusColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHstArch.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHstArch.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetUTFOrderByFundHouseNTradeDt As sp_GetUTFOrderByFundHouseNTradeDtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetUTFOrderByFundHouseNTradeDt = CType(Me.Table,sp_GetUTFOrderByFundHouseNTradeDtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ReconKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderCurr() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderCurrColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderExRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderExRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OrderExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgCommAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
