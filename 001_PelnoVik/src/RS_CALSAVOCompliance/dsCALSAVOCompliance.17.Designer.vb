Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AML_AlgoParamRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tableAML_AlgoParam.EndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_AlgoParam.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_AlgoParam.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AML_RuleRowParent() As AML_RuleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AML_AlgoParam_AML_Rule")),AML_RuleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AML_AlgoParam_AML_Rule"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_ProductGroupCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_ProductGroupCalsavo As AML_ProductGroupCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_ProductGroupCalsavo = CType(Me.Table,AML_ProductGroupCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductGroup() As String
            Get
                Return CType(Me(Me.tableAML_ProductGroupCalsavo.qProductGroupColumn),String)
            End Get
            Set
                Me(Me.tableAML_ProductGroupCalsavo.qProductGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableAML_ProductGroupCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAML_ProductGroupCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SqlQuery() As String
            Get
                Return CType(Me(Me.tableAML_ProductGroupCalsavo.SqlQueryColumn),String)
            End Get
            Set
                Me(Me.tableAML_ProductGroupCalsavo.SqlQueryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_ProductGroupCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_ProductGroupCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_ProductGroupCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_ProductGroupCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_RuleRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_Rule As AML_RuleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_Rule = CType(Me.Table,AML_RuleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductGroup() As String
            Get
                Return CType(Me(Me.tableAML_Rule.qProductGroupColumn),String)
            End Get
            Set
                Me(Me.tableAML_Rule.qProductGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachCode() As String
            Get
                Return CType(Me(Me.tableAML_Rule.qBreachCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_Rule.qBreachCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RuleName() As String
            Get
                Return CType(Me(Me.tableAML_Rule.RuleNameColumn),String)
            End Get
            Set
                Me(Me.tableAML_Rule.RuleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RuleCondition() As String
            Get
                Return CType(Me(Me.tableAML_Rule.RuleConditionColumn),String)
            End Get
            Set
                Me(Me.tableAML_Rule.RuleConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableAML_Rule.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAML_Rule.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tableAML_Rule.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableAML_Rule.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_Rule.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_Rule.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_Rule.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_Rule.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAML_AlgoParamRows() As AML_AlgoParamRow()
            If (Me.Table.ChildRelations("FK_AML_AlgoParam_AML_Rule") Is Nothing) Then
                Return New AML_AlgoParamRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AML_AlgoParam_AML_Rule")),AML_AlgoParamRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAML_CompositeRuleDetailRows() As AML_CompositeRuleDetailRow()
            If (Me.Table.ChildRelations("FK_AML_CompositeRuleDetail_AML_Rule") Is Nothing) Then
                Return New AML_CompositeRuleDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AML_CompositeRuleDetail_AML_Rule")),AML_CompositeRuleDetailRow())
            End If
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_BreachWorkRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_BreachWork As AML_BreachWorkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_BreachWork = CType(Me.Table,AML_BreachWorkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachWork.TransactionDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachWork.TransactionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerID() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.CustomerIDColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSecKey() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.AccSecKeyColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.AccSecKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionStartDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachWork.TransactionStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachWork.TransactionStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionEndDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachWork.TransactionEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachWork.TransactionEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tableAML_BreachWork.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableAML_BreachWork.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxnAmount() As Decimal
            Get
                Return CType(Me(Me.tableAML_BreachWork.TxnAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAML_BreachWork.TxnAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Losses() As Decimal
            Get
                Return CType(Me(Me.tableAML_BreachWork.LossesColumn),Decimal)
            End Get
            Set
                Me(Me.tableAML_BreachWork.LossesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.PaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRegion() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.PaymentRegionColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.PaymentRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductGroup() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qProductGroupColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qProductGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.qBreachCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.qBreachCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachFlag() As Boolean
            Get
                Return CType(Me(Me.tableAML_BreachWork.BreachFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BreachFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachScorePerTran() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachWork.BreachScorePerTranColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BreachScorePerTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachScoreOfAccount() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachWork.BreachScoreOfAccountColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BreachScoreOfAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachSerialCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.BreachSerialCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BreachSerialCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachMonth() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachWork.BreachMonthColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BreachMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachYear() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachWork.BreachYearColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BreachYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlertDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachWork.AlertDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachWork.AlertDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchiveFlag() As Boolean
            Get
                Return CType(Me(Me.tableAML_BreachWork.ArchiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableAML_BreachWork.ArchiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchiveDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachWork.ArchiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachWork.ArchiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseRuleCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.BaseRuleCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.BaseRuleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Return CType(Me(Me.tableAML_BreachWork.ClientNameColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachWork.ClientNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AML_BreachActionRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_BreachAction As AML_BreachActionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_BreachAction = CType(Me.Table,AML_BreachActionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qActionID() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachAction.qActionIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachAction.qActionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachSerialCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.BreachSerialCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.BreachSerialCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResolutionNumber() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachAction.ResolutionNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ResolutionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResolutionStartDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachAction.ResolutionStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ResolutionStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreachScore() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachAction.BreachScoreColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachAction.BreachScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResolutionCloseDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachAction.ResolutionCloseDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ResolutionCloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActionTaken() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.ActionTakenColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ActionTakenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.NoteColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentPath() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.DocumentPathColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.DocumentPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachAction.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachAction.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
