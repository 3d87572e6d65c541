Namespace RenvaNor
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spCreateFeeAccrualJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateFeeAccrualJournal As spCreateFeeAccrualJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.CreditGLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditGLCode' in table 'spCreateFeeAccrualJournal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.CreditGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.BaseAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseAmount' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.BaseAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFBaseAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.BFBaseAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFBaseAmount' in table 'spCreateFeeAccrualJournal' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.BFBaseAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablespCreateFeeAccrualJournal.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccDateNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.AccDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccDateNull()
            Me(Me.tablespCreateFeeAccrualJournal.AccDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tablespCreateFeeAccrualJournal.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJouDescNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.JouDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJouDescNull()
            Me(Me.tablespCreateFeeAccrualJournal.JouDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitGLNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.DebitGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitGLNull()
            Me(Me.tablespCreateFeeAccrualJournal.DebitGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreditGLNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.CreditGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreditGLNull()
            Me(Me.tablespCreateFeeAccrualJournal.CreditGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.DebitAssetAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitAssetAccTypeNull()
            Me(Me.tablespCreateFeeAccrualJournal.DebitAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreditAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.CreditAssetAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreditAssetAccTypeNull()
            Me(Me.tablespCreateFeeAccrualJournal.CreditAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJouFlagNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.JouFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJouFlagNull()
            Me(Me.tablespCreateFeeAccrualJournal.JouFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablespCreateFeeAccrualJournal.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFeeTypeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.qFeeTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFeeTypeNull()
            Me(Me.tablespCreateFeeAccrualJournal.qFeeTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeeTypeDescNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.FeeTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeeTypeDescNull()
            Me(Me.tablespCreateFeeAccrualJournal.FeeTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.DebitGLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitGLCodeNull()
            Me(Me.tablespCreateFeeAccrualJournal.DebitGLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreditGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.CreditGLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreditGLCodeNull()
            Me(Me.tablespCreateFeeAccrualJournal.CreditGLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBaseAmountNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.BaseAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBaseAmountNull()
            Me(Me.tablespCreateFeeAccrualJournal.BaseAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFBaseAmountNull() As Boolean
            Return Me.IsNull(Me.tablespCreateFeeAccrualJournal.BFBaseAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFBaseAmountNull()
            Me(Me.tablespCreateFeeAccrualJournal.BFBaseAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexWrapFeeAccrualHst_FundListRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexWrapFeeAccrualHst_FundList As LorvoVexWrapFeeAccrualHst_FundListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexWrapFeeAccrualHst_FundList = CType(Me.Table,LorvoVexWrapFeeAccrualHst_FundListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst_FundList.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst_FundList.qFundCodeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetFundBizDateBankBalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetFundBizDateBankBalance As GetFundBizDateBankBalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetFundBizDateBankBalance = CType(Me.Table,GetFundBizDateBankBalanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetFundBizDateBankBalance.BankBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankBalance' in table 'GetFundBizDateBankBalance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFundBizDateBankBalance.BankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankBalanceNull() As Boolean
            Return Me.IsNull(Me.tableGetFundBizDateBankBalance.BankBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankBalanceNull()
            Me(Me.tableGetFundBizDateBankBalance.BankBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spSELDALIXNonWrapNPRSCashTransferRow
        Inherits Global.System.Data.DataRow
        
        Private tablespSELDALIXNonWrapNPRSCashTransfer As spSELDALIXNonWrapNPRSCashTransferDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespSELDALIXNonWrapNPRSCashTransfer = CType(Me.Table,spSELDALIXNonWrapNPRSCashTransferDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexFeeAccrualEOMHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexFeeAccrualEOMHst As LorvoVexFeeAccrualEOMHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexFeeAccrualEOMHst = CType(Me.Table,LorvoVexFeeAccrualEOMHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarDay() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.DollarDayColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.DollarDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTaxRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeTaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeTaxRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeTaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.TrusteeFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTaxRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeTaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFee() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTotalProfit() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeTotalProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeTotalProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeHWM() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeHWMColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeHWMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeCapMov() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeCapMovColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeCapMovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeLstPostDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeLstPostDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeLstPostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeHWMDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeHWMDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.PerfFeeHWMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeePayDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeePayDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualEOMHst.MngFeePayDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
