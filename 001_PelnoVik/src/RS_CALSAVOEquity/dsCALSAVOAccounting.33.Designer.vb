Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spWrapAccountForceSellingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablespWrapAccountForceSelling.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablespWrapAccountForceSelling.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablespWrapAccountForceSelling.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'spWrapAccountForceSelling' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespWrapAccountForceSelling.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespWrapAccountForceSelling.WrapFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrapFee' in table 'spWrapAccountForceSelling' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablespWrapAccountForceSelling.WrapFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SuccessFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespWrapAccountForceSelling.SuccessFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuccessFlag' in table 'spWrapAccountForceSelling' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespWrapAccountForceSelling.SuccessFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablespWrapAccountForceSelling.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            Me(Me.tablespWrapAccountForceSelling.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWrapFeeNull() As Boolean
            Return Me.IsNull(Me.tablespWrapAccountForceSelling.WrapFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWrapFeeNull()
            Me(Me.tablespWrapAccountForceSelling.WrapFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSuccessFlagNull() As Boolean
            Return Me.IsNull(Me.tablespWrapAccountForceSelling.SuccessFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSuccessFlagNull()
            Me(Me.tablespWrapAccountForceSelling.SuccessFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateWrapFeeAccrualJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateWrapFeeAccrualJournal As spCreateWrapFeeAccrualJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateWrapFeeAccrualJournal = CType(Me.Table,spCreateWrapFeeAccrualJournalDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexWrapFeeAccrualTmpPmtRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexWrapFeeAccrualTmpPmt As LorvoVexWrapFeeAccrualTmpPmtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexWrapFeeAccrualTmpPmt = CType(Me.Table,LorvoVexWrapFeeAccrualTmpPmtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualTmpPmt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualTmpPmt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualTmpPmt.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualTmpPmt.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualTmpPmt.WrapFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualTmpPmt.WrapFeePayDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexFeeAccrualEOMTmpPmtRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexFeeAccrualEOMTmpPmt As LorvoVexFeeAccrualEOMTmpPmtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexFeeAccrualEOMTmpPmt = CType(Me.Table,LorvoVexFeeAccrualEOMTmpPmtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.MngFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.MngFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeePayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.TrusteeFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.TrusteeFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeePayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.PerfFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMTmpPmt.PerfFeePayDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateWrapFeePmtJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateWrapFeePmtJournal As spCreateWrapFeePmtJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateWrapFeePmtJournal = CType(Me.Table,spCreateWrapFeePmtJournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinRollDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespCreateWrapFeePmtJournal.MinRollDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinRollDate' in table 'spCreateWrapFeePmtJournal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateWrapFeePmtJournal.MinRollDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMinRollDateNull() As Boolean
            Return Me.IsNull(Me.tablespCreateWrapFeePmtJournal.MinRollDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMinRollDateNull()
            Me(Me.tablespCreateWrapFeePmtJournal.MinRollDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate As pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate = CType(Me.Table,pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrapFeePayFlag' in table 'pvLorvoVexWrapFeeAccrualHstSelectBy"& _ 
                            "FundGrpNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePostDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePostDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullSetOff() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.FullSetOffColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.FullSetOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeSetOffBal() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeSetOffBalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeSetOffBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWrapFeePayFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWrapFeePayFlagNull()
            Me(Me.tablepvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate.WrapFeePayFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spAutoWrapFeeSetOffRow
        Inherits Global.System.Data.DataRow
        
        Private tablespAutoWrapFeeSetOff As spAutoWrapFeeSetOffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespAutoWrapFeeSetOff = CType(Me.Table,spAutoWrapFeeSetOffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinRollDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespAutoWrapFeeSetOff.MinRollDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinRollDate' in table 'spAutoWrapFeeSetOff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespAutoWrapFeeSetOff.MinRollDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMinRollDateNull() As Boolean
            Return Me.IsNull(Me.tablespAutoWrapFeeSetOff.MinRollDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMinRollDateNull()
            Me(Me.tablespAutoWrapFeeSetOff.MinRollDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexWrapFeeAccrualHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexWrapFeeAccrualHst As LorvoVexWrapFeeAccrualHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexWrapFeeAccrualHst = CType(Me.Table,LorvoVexWrapFeeAccrualHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarDay() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.DollarDayColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.DollarDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeCalcDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeCalcDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeCalcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePostDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeePostDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeePostDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
