Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.qFundCodeColumn), String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pLorvoVexPositionMstHstSelectActiveFu"& _ 
                            "ndList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUTFlagNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.UTFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUTFlagNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.UTFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexManualJournalTrnSelectExpImpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexManualJournalTrnSelectExpImp As pLorvoVexManualJournalTrnSelectExpImpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexManualJournalTrnSelectExpImp = CType(Me.Table,pLorvoVexManualJournalTrnSelectExpImpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnMJExp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnMJExpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnMJExp' in table 'pLorvoVexManualJournalTrnSelectExpImp' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnMJExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnImputed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnImputedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnImputed' in table 'pLorvoVexManualJournalTrnSelectExpImp"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnImputedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmnMJExpNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnMJExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmnMJExpNull()
            Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnMJExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmnImputedNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnImputedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmnImputedNull()
            Me(Me.tablepLorvoVexManualJournalTrnSelectExpImp.mnImputedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetLimitPercentageRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetLimitPercentage As pGetLimitPercentageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetLimitPercentage = CType(Me.Table,pGetLimitPercentageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ABFCorpEvent() As String
            Get
                Return CType(Me(Me.tablepGetLimitPercentage.ABFCorpEventColumn),String)
            End Get
            Set
                Me(Me.tablepGetLimitPercentage.ABFCorpEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitPercentage() As Double
            Get
                Return CType(Me(Me.tablepGetLimitPercentage.LimitPercentageColumn),Double)
            End Get
            Set
                Me(Me.tablepGetLimitPercentage.LimitPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Return CType(Me(Me.tablepGetLimitPercentage.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.tablepGetLimitPercentage.LimitTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstGenerateTBRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexDailyTrialBalanceMstGenerateTB As pLorvoVexDailyTrialBalanceMstGenerateTBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB = CType(Me.Table,pLorvoVexDailyTrialBalanceMstGenerateTBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.TBDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBDate' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.TBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pLorvoVexDailyTrialBalanceMstGenerateT"& _ 
                            "B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pLorvoVexDailyTrialBalanceMstGene"& _ 
                            "rateTB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.ShortGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortGL' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.ShortGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.DebitAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmt' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.DebitAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.CreditAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmt' in table 'pLorvoVexDailyTrialBalanceMstGenerateT"& _ 
                            "B' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.CreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.TBDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBDateNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.TBDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.GLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.GLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShortGLNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.ShortGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShortGLNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.ShortGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitAmtNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.DebitAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitAmtNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.DebitAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreditAmtNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.CreditAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreditAmtNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGenerateTB.CreditAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexSettlementTrnSelectSumGainsRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexSettlementTrnSelectSumGains As pLorvoVexSettlementTrnSelectSumGainsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexSettlementTrnSelectSumGains = CType(Me.Table,pLorvoVexSettlementTrnSelectSumGainsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotFXGainsAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectSumGains.TotFXGainsAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotFXGainsAmt' in table 'pLorvoVexSettlementTrnSelectSumGai"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectSumGains.TotFXGainsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotFXGainsAmtNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettlementTrnSelectSumGains.TotFXGainsAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotFXGainsAmtNull()
            Me(Me.tablepLorvoVexSettlementTrnSelectSumGains.TotFXGainsAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnSelectSumGainsRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexPositionTrnSelectSumGains As pLorvoVexPositionTrnSelectSumGainsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionTrnSelectSumGains = CType(Me.Table,pLorvoVexPositionTrnSelectSumGainsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotTranProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranProceed' in table 'pLorvoVexPositionTrnSelectSumGai"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotTranIncome() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranIncome' in table 'pLorvoVexPositionTrnSelectSumGain"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotTranGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranGains' in table 'pLorvoVexPositionTrnSelectSumGains"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotExpenses' in table 'pLorvoVexPositionTrnSelectSumGains'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotTranFxGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranFxGnL' in table 'pLorvoVexPositionTrnSelectSumGains"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotTranAmortAccre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranAmortAccre' in table 'pLorvoVexPositionTrnSelectSumG"& _ 
                            "ains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotTranProceedNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotTranProceedNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
