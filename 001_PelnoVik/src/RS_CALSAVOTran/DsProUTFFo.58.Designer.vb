Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetCrCnSumbyValueDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetCrCnSumbyValueDate As pGetCrCnSumbyValueDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFlagUnitOnlyNull()
            Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFlagUnitRedeemOnlyNull() As Boolean
            Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.FlagUnitRedeemOnlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFlagUnitRedeemOnlyNull()
            Me(Me.tablepGetCrCnSumbyValueDate.FlagUnitRedeemOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEqualCreditAmtNull() As Boolean
            Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.EqualCreditAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEqualCreditAmtNull()
            Me(Me.tablepGetCrCnSumbyValueDate.EqualCreditAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEqualCreditUnitNull() As Boolean
            Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.EqualCreditUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEqualCreditUnitNull()
            Me(Me.tablepGetCrCnSumbyValueDate.EqualCreditUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContRedeemAmtNull() As Boolean
            Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.ContRedeemAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContRedeemAmtNull()
            Me(Me.tablepGetCrCnSumbyValueDate.ContRedeemAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContRedeemUnitNull() As Boolean
            Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.ContRedeemUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContRedeemUnitNull()
            Me(Me.tablepGetCrCnSumbyValueDate.ContRedeemUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPerfFeePayableAmtNull() As Boolean
            Return Me.IsNull(Me.tablepGetCrCnSumbyValueDate.PerfFeePayableAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPerfFeePayableAmtNull()
            Me(Me.tablepGetCrCnSumbyValueDate.PerfFeePayableAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingTrn As BoAAAUPricingTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingTrn = CType(Me.Table,BoAAAUPricingTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LastValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LastValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BuyPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SellPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SellPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ValPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ValPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPriceBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ValPriceBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ValPriceBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPriceB4Dist() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ValPriceB4DistColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ValPriceB4DistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossPerfFeePrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GrossPerfFeePriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GrossPerfFeePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HWMColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HWMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWMDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HWMDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HWMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecReturn() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchReturn() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BenchReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BenchReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChange() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PriceChangeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PriceChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChangeChk() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PriceChangeChkColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PriceChangeChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGainBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CshFXNGainBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CshFXNGainBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CshFXNGainColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CshFXNGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TranPnLColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TranPnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnrealisedGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnrealisedGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ManJournalColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ManJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckZeroColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueTranColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostTranColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckZeroAllColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckZeroAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckTBColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckBSColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckBFTBColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckVal() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckValColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TotalUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TotalUnitsBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TotalUnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GAVx() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GAVxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GAVxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVx() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVAdj() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityLoc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.EquityLocColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.EquityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquityFXN() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.EquityFXNColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.EquityFXNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
