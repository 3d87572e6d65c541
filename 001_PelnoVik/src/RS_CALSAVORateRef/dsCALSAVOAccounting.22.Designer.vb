Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate As pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeePayFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeePayFlagNull()
            Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPerfFeePayFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPerfFeePayFlagNull()
            Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGenAdHocMJRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGenAdHocMJ As spGenAdHocMJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGenAdHocMJ = CType(Me.Table,spGenAdHocMJDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOBankAccountCalsavoSqlRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOBankAccountCalsavoSql As aaDORDAVIOBankAccountCalsavoSqlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOBankAccountCalsavoSql = CType(Me.Table,aaDORDAVIOBankAccountCalsavoSqlDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.BankAccNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.BankAccNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.BankGLColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.BankGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DedicatedBank() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DedicatedBankColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DedicatedBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultedBankLoc() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DefaultedBankLocColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DefaultedBankLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultedBankFor() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DefaultedBankForColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DefaultedBankForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultedBankDist() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DefaultedBankDistColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.DefaultedBankDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankFlag() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.BankFlagColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.BankFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavoSql.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexFeeAccrualCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexFeeAccrualCalsavo As LorvoVexFeeAccrualCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexFeeAccrualCalsavo = CType(Me.Table,LorvoVexFeeAccrualCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFeeType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.qFeeTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.qFeeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeCalcMethod() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.FeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.FeeCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseValue() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.BaseValueColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.BaseValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetClass() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.AssetClassColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.AssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.qSettleCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.qSettleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Formula() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.FormulaColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaField() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.FormulaFieldColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.FormulaFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Short
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.CloseCycleColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.FrequencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeapYearMethod() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.LeapYearMethodColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.LeapYearMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexFeeAccrualTempTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexFeeAccrualTempTrn As LorvoVexFeeAccrualTempTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexFeeAccrualTempTrn = CType(Me.Table,LorvoVexFeeAccrualTempTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFeeType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.qFeeTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.qFeeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JouDesc() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.JouDescColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.JouDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.BaseAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.BaseAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFBaseAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.BFBaseAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.BFBaseAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTempTrn.TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTempTrn.TaxAmountColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexFeeAccrualTrnHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexFeeAccrualTrnHst As LorvoVexFeeAccrualTrnHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexFeeAccrualTrnHst = CType(Me.Table,LorvoVexFeeAccrualTrnHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFeeType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.qFeeTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.qFeeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JouDesc() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.JouDescColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.JouDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseAmount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.BaseAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.BaseAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFBaseAmount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.BFBaseAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.BFBaseAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTrnHst.TaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTrnHst.TaxAmountColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spWrapAccountForceSellingRow
        Inherits Global.System.Data.DataRow
        
        Private tablespWrapAccountForceSelling As spWrapAccountForceSellingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespWrapAccountForceSelling = CType(Me.Table,spWrapAccountForceSellingDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
