Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOAmlaTaggingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.ControlPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.ControlPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.RankColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficialFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.BeneficialFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.BeneficialFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Relationship() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.RelationshipColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaggingCalsavo.RelationshipColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetFundListByPrincipalNTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetFundListByPrincipalNType As spGetFundListByPrincipalNTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetFundListByPrincipalNType = CType(Me.Table,spGetFundListByPrincipalNTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablespGetFundListByPrincipalNType.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetFundListByPrincipalNType.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Return CType(Me(Me.tablespGetFundListByPrincipalNType.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetFundListByPrincipalNType.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetFundListByPrincipalNType.AgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'spGetFundListByPrincipalNType' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetFundListByPrincipalNType.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentNameNull() As Boolean
            Return Me.IsNull(Me.tablespGetFundListByPrincipalNType.AgentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentNameNull()
            Me(Me.tablespGetFundListByPrincipalNType.AgentNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ModelSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableModelSummary As ModelSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModelSummary = CType(Me.Table,ModelSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableModelSummary.StockCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCount' in table 'ModelSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelSummary.StockCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentPct() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelSummary.InvestmentPctColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvestmentPct' in table 'ModelSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelSummary.InvestmentPctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashBalance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelSummary.CashBalanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashBalance' in table 'ModelSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelSummary.CashBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCountNull() As Boolean
            Return Me.IsNull(Me.tableModelSummary.StockCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCountNull()
            Me(Me.tableModelSummary.StockCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInvestmentPctNull() As Boolean
            Return Me.IsNull(Me.tableModelSummary.InvestmentPctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInvestmentPctNull()
            Me(Me.tableModelSummary.InvestmentPctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashBalanceNull() As Boolean
            Return Me.IsNull(Me.tableModelSummary.CashBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashBalanceNull()
            Me(Me.tableModelSummary.CashBalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Client_RiskProfileRow
        Inherits Global.System.Data.DataRow
        
        Private tableClient_RiskProfile As Client_RiskProfileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClient_RiskProfile = CType(Me.Table,Client_RiskProfileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableClient_RiskProfile.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableClient_RiskProfile.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qQuestionId() As Integer
            Get
                Return CType(Me(Me.tableClient_RiskProfile.qQuestionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableClient_RiskProfile.qQuestionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSelectionId() As Integer
            Get
                Return CType(Me(Me.tableClient_RiskProfile.qSelectionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableClient_RiskProfile.qSelectionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnswerValue() As String
            Get
                Return CType(Me(Me.tableClient_RiskProfile.AnswerValueColumn),String)
            End Get
            Set
                Me(Me.tableClient_RiskProfile.AnswerValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Score() As Integer
            Get
                Return CType(Me(Me.tableClient_RiskProfile.ScoreColumn),Integer)
            End Get
            Set
                Me(Me.tableClient_RiskProfile.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableClient_RiskProfile.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableClient_RiskProfile.LastKeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RiskProfileQuestionRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiskProfileQuestion As RiskProfileQuestionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiskProfileQuestion = CType(Me.Table,RiskProfileQuestionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qQuestionId() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.qQuestionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.qQuestionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuestionDesc() As String
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.QuestionDescColumn),String)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.QuestionDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuestionDesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiskProfileQuestion.QuestionDesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuestionDesc2' in table 'RiskProfileQuestion' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.QuestionDesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuestionCategory() As String
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.QuestionCategoryColumn),String)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.QuestionCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuestionSequence() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.QuestionSequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.QuestionSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eFormType() As String
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.eFormTypeColumn),String)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.eFormTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputType() As String
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.InputTypeColumn),String)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.InputTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupId() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.GroupIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.GroupIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCompulsory() As Boolean
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.IsCompulsoryColumn),Boolean)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.IsCompulsoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableByQuestion() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.EnableByQuestionColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.EnableByQuestionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableIfParentSelection() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion.EnableIfParentSelectionColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion.EnableIfParentSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuestionDesc2Null() As Boolean
            Return Me.IsNull(Me.tableRiskProfileQuestion.QuestionDesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuestionDesc2Null()
            Me(Me.tableRiskProfileQuestion.QuestionDesc2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RiskProfileQuestion_SelectionRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiskProfileQuestion_Selection As RiskProfileQuestion_SelectionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiskProfileQuestion_Selection = CType(Me.Table,RiskProfileQuestion_SelectionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qQuestionId() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion_Selection.qQuestionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion_Selection.qQuestionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSelectionId() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion_Selection.qSelectionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion_Selection.qSelectionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelectionDesc() As String
            Get
                Return CType(Me(Me.tableRiskProfileQuestion_Selection.SelectionDescColumn),String)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion_Selection.SelectionDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Score() As Integer
            Get
                Return CType(Me(Me.tableRiskProfileQuestion_Selection.ScoreColumn),Integer)
            End Get
            Set
                Me(Me.tableRiskProfileQuestion_Selection.ScoreColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOAmlaTaxPayerCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOAmlaTaxPayerCalsavo As aaDORDAVIOAmlaTaxPayerCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaTaxPayerCalsavo = CType(Me.Table,aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.ControlPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.ControlPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.TINColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reason() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.ReasonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReasonDetails() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.ReasonDetailsColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaTaxPayerCalsavo.ReasonDetailsColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FatcaDeclarationQuestionRow
        Inherits Global.System.Data.DataRow
        
        Private tableFatcaDeclarationQuestion As FatcaDeclarationQuestionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFatcaDeclarationQuestion = CType(Me.Table,FatcaDeclarationQuestionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableFatcaDeclarationQuestion.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableFatcaDeclarationQuestion.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Questiondesc() As String
            Get
                Return CType(Me(Me.tableFatcaDeclarationQuestion.QuestiondescColumn),String)
            End Get
            Set
                Me(Me.tableFatcaDeclarationQuestion.QuestiondescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eFormType() As String
            Get
                Return CType(Me(Me.tableFatcaDeclarationQuestion.eFormTypeColumn),String)
            End Get
            Set
                Me(Me.tableFatcaDeclarationQuestion.eFormTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Category() As String
            Get
                Return CType(Me(Me.tableFatcaDeclarationQuestion.CategoryColumn),String)
            End Get
            Set
                Me(Me.tableFatcaDeclarationQuestion.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCompulsory() As Boolean
            Get
                Return CType(Me(Me.tableFatcaDeclarationQuestion.IsCompulsoryColumn),Boolean)
            End Get
            Set
                Me(Me.tableFatcaDeclarationQuestion.IsCompulsoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputType() As String
            Get
                Return CType(Me(Me.tableFatcaDeclarationQuestion.InputTypeColumn),String)
            End Get
            Set
                Me(Me.tableFatcaDeclarationQuestion.InputTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
