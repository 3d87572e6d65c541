Option Strict Off
Option Explicit On

Namespace RS_CALSAVOBond
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSettlementCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOSettlementCodeCalsavo = CType(Me.Table,aaDORDAVIOSettlementCodeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageBasis() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Maximum() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaximumLS() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Minimum() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinimumLS() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix1() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt1() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate1() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix2() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix2Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt2() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt2Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate2() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate2Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix3() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix3Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt3() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt3Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate3() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate3Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix4() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amt4() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate4() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetGLItemCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetGLItemCode As sp_GetGLItemCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetGLItemCode = CType(Me.Table,sp_GetGLItemCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetGLItemCode.qGLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qGLCode' in table 'sp_GetGLItemCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetGLItemCode.qGLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqGLCodeNull()
            Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateFeeAccrualJournalPMEOMRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateFeeAccrualJournalPMEOM As spCreateFeeAccrualJournalPMEOMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateFeeAccrualJournalPMEOM = CType(Me.Table,spCreateFeeAccrualJournalPMEOMDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateFeeAccrualPMEOMPmtJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateFeeAccrualPMEOMPmtJournal As spCreateFeeAccrualPMEOMPmtJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateFeeAccrualPMEOMPmtJournal = CType(Me.Table,spCreateFeeAccrualPMEOMPmtJournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinRollDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinRollDate' in table 'spCreateFeeAccrualPMEOMPmtJournal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMinRollDateNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMinRollDateNull()
            Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate = CType(Me.Table,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeePayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeePayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTotalProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFundGrpND"& _ 
                            "ate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFun"& _ 
                            "dGrpNDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeePayFlag() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFundGrp"& _ 
                            "NDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeePayFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeePayFlagNull()
            Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
