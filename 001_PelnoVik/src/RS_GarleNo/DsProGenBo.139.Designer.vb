Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AmortYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CummFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseMasterUnits() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BaseMasterUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BaseMasterUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CummCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCControlColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccProceedColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccPreAcqColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VATF() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATFColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.VATFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SalesTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionLevy() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TransactionLevyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TransactionLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.LCDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
