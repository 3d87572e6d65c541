Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFRSPOrderHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFStockCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.qUTFStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.qUTFStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSPID() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RSPIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RSPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IMNo() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.IMNoColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.IMNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPayAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RegPayAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RegPayAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCurr() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.PayCurrColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.PayCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwiftCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.SwiftCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.SwiftCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSPDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RSPDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RSPDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoUTFPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoUTFPositionTrn As FoUTFPositionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoUTFPositionTrn = CType(Me.Table,FoUTFPositionTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.SettleMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ReconKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderCurr() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderCurrColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderExRate() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.OrderExRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.OrderExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.CommAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.TransferFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.FCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.FCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrn.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrn.ApprovedDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
