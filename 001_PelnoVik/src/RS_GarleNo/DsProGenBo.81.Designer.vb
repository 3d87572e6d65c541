Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexSettlementTrnSelectTotRoundingAdj As pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj = CType(Me.Table,pLorvoVexSettlementTrnSelectTotRoundingAdjDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.SettleGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotAdjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotAdjustment' in table 'pLorvoVexSettlementTrnSelectTotRoundin"& _ 
                            "gAdj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotAdjustmentNull()
            Me(Me.tablepLorvoVexSettlementTrnSelectTotRoundingAdj.TotAdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexPositionMstHstSelectActiveFundList As pLorvoVexPositionMstHstSelectActiveFundListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionMstHstSelectActiveFundList = CType(Me.Table,pLorvoVexPositionMstHstSelectActiveFundListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectActiveFundList.qFundCodeColumn),String)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pLorvoVexPositionMstHstSelectActiveFundList'"& _ 
                            " is DBNull.", e)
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
    Partial Public Class pLorvoVexManualJournalTrnSelectExpImpRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnMJExp' in table 'pLorvoVexManualJournalTrnSelectExpImp' is D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mnImputed' in table 'pLorvoVexManualJournalTrnSelectExpImp' is "& _ 
                            "DBNull.", e)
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
    Partial Public Class pGetLimitPercentageRow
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
    Partial Public Class pLorvoVexDailyTrialBalanceMstGenerateTBRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBDate' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB' is D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pLorvoVexDailyTrialBalanceMstGenerateT"& _ 
                            "B' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortGL' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmt' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmt' in table 'pLorvoVexDailyTrialBalanceMstGenerateTB' i"& _ 
                            "s DBNull.", e)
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
    Partial Public Class pLorvoVexSettlementTrnSelectSumGainsRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotFXGainsAmt' in table 'pLorvoVexSettlementTrnSelectSumGains' i"& _ 
                            "s DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranProceed' in table 'pLorvoVexPositionTrnSelectSumGains' i"& _ 
                            "s DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranIncome' in table 'pLorvoVexPositionTrnSelectSumGains' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
