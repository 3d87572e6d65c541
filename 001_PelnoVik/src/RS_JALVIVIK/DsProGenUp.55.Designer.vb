Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingInputTrnFinalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnFinal.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnFinal.ContRedeemUnitColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spRollNAVRow
        Inherits Global.System.Data.DataRow
        
        Private tablespRollNAV As spRollNAVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespRollNAV = CType(Me.Table,spRollNAVDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spRollGainsRow
        Inherits Global.System.Data.DataRow
        
        Private tablespRollGains As spRollGainsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespRollGains = CType(Me.Table,spRollGainsDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fn_GetLstQtrDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablefn_GetLstQtrDate As fn_GetLstQtrDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefn_GetLstQtrDate = CType(Me.Table,fn_GetLstQtrDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LstQtrDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetLstQtrDate.LstQtrDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LstQtrDate' in table 'fn_GetLstQtrDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetLstQtrDate.LstQtrDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLstQtrDateNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetLstQtrDate.LstQtrDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLstQtrDateNull()
            Me(Me.tablefn_GetLstQtrDate.LstQtrDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCalcUPPerfFeeRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCalcUPPerfFee As spCalcUPPerfFeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCalcUPPerfFee = CType(Me.Table,spCalcUPPerfFeeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCalcUPPerfFee.PerfFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFee' in table 'spCalcUPPerfFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCalcUPPerfFee.PerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCalcUPPerfFee.GSTPerfFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTPerfFee' in table 'spCalcUPPerfFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCalcUPPerfFee.GSTPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCalcUPPerfFee.PerfFeeCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFeeC' in table 'spCalcUPPerfFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCalcUPPerfFee.PerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFeeC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCalcUPPerfFee.GSTPerfFeeCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTPerfFeeC' in table 'spCalcUPPerfFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCalcUPPerfFee.GSTPerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPerfFeeNull() As Boolean
            Return Me.IsNull(Me.tablespCalcUPPerfFee.PerfFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPerfFeeNull()
            Me(Me.tablespCalcUPPerfFee.PerfFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTPerfFeeNull() As Boolean
            Return Me.IsNull(Me.tablespCalcUPPerfFee.GSTPerfFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTPerfFeeNull()
            Me(Me.tablespCalcUPPerfFee.GSTPerfFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPerfFeeCNull() As Boolean
            Return Me.IsNull(Me.tablespCalcUPPerfFee.PerfFeeCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPerfFeeCNull()
            Me(Me.tablespCalcUPPerfFee.PerfFeeCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTPerfFeeCNull() As Boolean
            Return Me.IsNull(Me.tablespCalcUPPerfFee.GSTPerfFeeCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTPerfFeeCNull()
            Me(Me.tablespCalcUPPerfFee.GSTPerfFeeCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAUPricingInputTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingInputTrn As BoAAAUPricingInputTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingInputTrn = CType(Me.Table,BoAAAUPricingInputTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReInvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsReInvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsReInvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitBonus() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.FlagUnitBonusColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.FlagUnitBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.FlagUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.FlagUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagRedeemUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.FlagRedeemUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.FlagRedeemUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.EqualCreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.EqualCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.EqualCreditUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.EqualCreditUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.ContRedeemAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.ContRedeemAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrn.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrn.ContRedeemUnitColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUPricingInputTrnLimitRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingInputTrnLimit As BoAAAUPricingInputTrnLimitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingInputTrnLimit = CType(Me.Table,BoAAAUPricingInputTrnLimitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.UnitsBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitBonus() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.FlagUnitBonusColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.FlagUnitBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.FlagUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.FlagUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlagRedeemUnitOnly() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.FlagRedeemUnitOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.FlagRedeemUnitOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.DollarCreatedColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarReinvest() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.DollarReinvestColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.DollarReinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarRedeem() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.DollarRedeemColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.DollarRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarBonus() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.DollarBonusColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.DollarBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingInputTrnLimit.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
