Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexWrapFeeAccrualHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WDLDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WDLDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WDLDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WDLType() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WDLTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WDLTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartialWDLAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.PartialWDLAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.PartialWDLAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForceSellCheck() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.ForceSellCheckColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.ForceSellCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeSetOffBal() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeSetOffBalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeSetOffBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullSetOff() As Short
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.FullSetOffColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.FullSetOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapKey() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapKeyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeTaxRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeTaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexWrapFeeAccrualHst.WrapFeeTaxColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetAutoWrapFeePaymentDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetAutoWrapFeePaymentData As pGetAutoWrapFeePaymentDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetAutoWrapFeePaymentData = CType(Me.Table,pGetAutoWrapFeePaymentDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetAutoWrapFeePaymentData.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetAutoWrapFeePaymentData.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOMDate() As Date
            Get
                Return CType(Me(Me.tablepGetAutoWrapFeePaymentData.EOMDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetAutoWrapFeePaymentData.EOMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeePayDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetAutoWrapFeePaymentData.WrapFeePayDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrapFeePayDate' in table 'pGetAutoWrapFeePaymentData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetAutoWrapFeePaymentData.WrapFeePayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWrapFeePayDateNull() As Boolean
            Return Me.IsNull(Me.tablepGetAutoWrapFeePaymentData.WrapFeePayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWrapFeePayDateNull()
            Me(Me.tablepGetAutoWrapFeePaymentData.WrapFeePayDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateBankInterestMonthEndRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateBankInterestMonthEnd As spCreateBankInterestMonthEndDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateBankInterestMonthEnd = CType(Me.Table,spCreateBankInterestMonthEndDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOBankAccountCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOBankAccountCalsavo As aaDORDAVIOBankAccountCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOBankAccountCalsavo = CType(Me.Table,aaDORDAVIOBankAccountCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.BankAccNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.BankAccNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.BankGLColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.BankGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DedicatedBank() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.DedicatedBankColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.DedicatedBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultedBankLoc() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.DefaultedBankLocColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.DefaultedBankLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultedBankFor() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.DefaultedBankForColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.DefaultedBankForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultedBankDist() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.DefaultedBankDistColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.DefaultedBankDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankFlag() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.BankFlagColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.BankFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOBankAccountCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBankAccountCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCreateMarginInterestJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateMarginInterestJournal As spCreateMarginInterestJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateMarginInterestJournal = CType(Me.Table,spCreateMarginInterestJournalDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spCreateFeeAccrualJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCreateFeeAccrualJournal As spCreateFeeAccrualJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCreateFeeAccrualJournal = CType(Me.Table,spCreateFeeAccrualJournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.AccDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccDate' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JouDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.JouDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JouDesc' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.JouDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.DebitGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitGL' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.DebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.CreditGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditGL' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.CreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.DebitAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAssetAccType' in table 'spCreateFeeAccrualJournal' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.DebitAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.CreditAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAssetAccType' in table 'spCreateFeeAccrualJournal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.CreditAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JouFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.JouFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JouFlag' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.JouFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'spCreateFeeAccrualJournal' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFeeType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.qFeeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFeeType' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.qFeeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.FeeTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeTypeDesc' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.FeeTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespCreateFeeAccrualJournal.DebitGLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitGLCode' in table 'spCreateFeeAccrualJournal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCreateFeeAccrualJournal.DebitGLCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
