Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BoHoldingCheckRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFCostNull()
            Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurCostNull()
            Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranCostNull()
            Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCheckNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCheckNull()
            Me(Me.tablesp_BoHoldingCheck.CheckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tablepv_LorvoVexPositionTrnSelectUnSettleTrn As pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(Me.Table,pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pv_LorvoVexPositionTrnSelectUnSettleTrn' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ContractNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CummCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCControlColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccProceedColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccFXGnLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
