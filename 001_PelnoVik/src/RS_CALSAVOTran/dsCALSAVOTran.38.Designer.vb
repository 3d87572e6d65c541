Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FatcaDeclarationQuestionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetClientOB_FatcaDeclarationRows() As ClientOB_FatcaDeclarationRow()
            If (Me.Table.ChildRelations("fk_ClientOB_FatcaDeclaration_QuestionId") Is Nothing) Then
                Return New ClientOB_FatcaDeclarationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_ClientOB_FatcaDeclaration_QuestionId")),ClientOB_FatcaDeclarationRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClientOB_FatcaDeclarationRow
        Inherits Global.System.Data.DataRow
        
        Private tableClientOB_FatcaDeclaration As ClientOB_FatcaDeclarationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientOB_FatcaDeclaration = CType(Me.Table,ClientOB_FatcaDeclarationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableClientOB_FatcaDeclaration.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableClientOB_FatcaDeclaration.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuestionId() As Integer
            Get
                Return CType(Me(Me.tableClientOB_FatcaDeclaration.QuestionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableClientOB_FatcaDeclaration.QuestionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnswerValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientOB_FatcaDeclaration.AnswerValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnswerValue' in table 'ClientOB_FatcaDeclaration' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientOB_FatcaDeclaration.AnswerValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOAmlaPrincipalCalsavoRow() As aaDORDAVIOAmlaPrincipalCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_ClientOB_FatcaDeclaration_Principal")),aaDORDAVIOAmlaPrincipalCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_ClientOB_FatcaDeclaration_Principal"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FatcaDeclarationQuestionRow() As FatcaDeclarationQuestionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_ClientOB_FatcaDeclaration_QuestionId")),FatcaDeclarationQuestionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_ClientOB_FatcaDeclaration_QuestionId"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnswerValueNull() As Boolean
            Return Me.IsNull(Me.tableClientOB_FatcaDeclaration.AnswerValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnswerValueNull()
            Me(Me.tableClientOB_FatcaDeclaration.AnswerValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOFundCalsavoExtRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFundCalsavoExt As aaDORDAVIOFundCalsavoExtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFundCalsavoExt = CType(Me.Table,aaDORDAVIOFundCalsavoExtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCAT() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.AccountCATColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.AccountCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountRegDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.AccountRegDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.AccountRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndividualInstitutionRank() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.IndividualInstitutionRankColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.IndividualInstitutionRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistributionChannel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.DistributionChannelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.DistributionChannelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WholesaleFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.WholesaleFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.WholesaleFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DormantAlert() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.DormantAlertColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.DormantAlertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFInvestmentCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.EPFInvestmentCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.EPFInvestmentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetWorthMillion() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.NetWorthMillionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.NetWorthMillionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeHorizon() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.TimeHorizonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.TimeHorizonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskAppetite() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.RiskAppetiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.RiskAppetiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cashflow() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.CashflowColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.CashflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.EPFFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.EPFFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.WrapFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.WrapFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFee() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.WrapFeeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.WrapFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.PRSFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.PRSFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSMainFund() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.PRSMainFundColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.PRSMainFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PPAAccountNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.PPAAccountNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.PPAAccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscretionaryFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.DiscretionaryFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.DiscretionaryFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommissionCat() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.CommissionCatColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.CommissionCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForceSell() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.ForceSellColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.ForceSellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.TINColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegistrationNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.RegistrationNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.RegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.SSTNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.SSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.MSICCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.MSICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassficationCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.ClassficationCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.ClassficationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.TaxTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentityType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.IdentityTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.IdentityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EinvoiceFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.EinvoiceFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.EinvoiceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuthorizationToSign() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoExt.AuthorizationToSignColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoExt.AuthorizationToSignColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOAmlaControlPersonCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOAmlaControlPersonCalsavo As aaDORDAVIOAmlaControlPersonCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaControlPersonCalsavo = CType(Me.Table,aaDORDAVIOAmlaControlPersonCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.ControlPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.ControlPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.SalutationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.SalutationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Surname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.SurnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.FirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Othername() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.OthernameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.OthernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gender() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.GenderColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaritalStatus() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.MaritalStatusColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.MaritalStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.RaceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateOfBirth() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.DateOfBirthColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.DateOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Religion() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.ReligionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.ReligionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnnualIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.AnnualIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.AnnualIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceOfIncome() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.SourceOfIncomeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.SourceOfIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.ICNumberColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.ICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Occupation() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.OccupationColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.OccupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.MobileColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaControlPersonCalsavo.EmailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
