Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentAccountHstDetailRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentAccountHstDetail As _AgentAccountHstDetailDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.CommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.CommGSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentOverrideHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentOverrideHistory As _AgentOverrideHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentOverrideHistory = CType(Me.Table,_AgentOverrideHistoryDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOverrideID() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qOverrideIDColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qOverrideIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.CloseDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qEventTrxIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentcode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qAgentcodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qAgentcodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentcode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qSubAgentcodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qSubAgentcodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qCommAssetClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCAT() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.AccountCATColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.AccountCATColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qCurrencyCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.CovenantCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantLevel() As Short
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.CovenantLevelColumn),Short)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.CovenantLevelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.AgentRankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentRank() As Integer
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.SubAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.SubAgentRankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSales() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.SubAgentSalesColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.SubAgentSalesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.TaxRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.TotalSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.TotalSalesCommColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.TotalSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.TotalSalesCommTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.SubAgentSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.SubAgentSalesCommColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.SubAgentSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.SubAgentSalesCommTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Double
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.AgencySharingRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.AgencySharingRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Double
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.OverrideRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.OverrideRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideBasis() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.OverrideBasisColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.OverrideBasisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.OverrideCommColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommTax() As Decimal
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.OverrideCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.OverrideCommTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentID() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.PaymentIDColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.PaymentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentFlag() As Short
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.PaymentFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.PaymentFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntryFlag() As Short
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.EntryFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.EntryFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.ReferenceNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.ReferenceNoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AgentCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentCalsavo As _AgentCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentCalsavo = CType(Me.Table,_AgentCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentType() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgencyCode() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBranchCode() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qBranchCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qBranchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAccessAgent() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAccessAgentColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAccessAgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentGroup() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentGroupColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SalutationColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SalutationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.AgentNameColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.StartDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminationDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.TerminationDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.StatusColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferralType() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.ReferralTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.ReferralTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leader() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.LeaderColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.LeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncorporationNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.IncorporationNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.IncorporationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndTINNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.IndTINNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.IndTINNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompTINNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.CompTINNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.CompTINNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Designation() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.DesignationColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.DesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerName() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerNameColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddressColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress2() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddress2Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress3() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddress3Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress4() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddress4Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddress4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerContact() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerContactColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.ICNumberColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.ICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DOB() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.DOBColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.RaceColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bumi() As Boolean
            Get
                Return CType(Me(Me.table_AgentCalsavo.BumiColumn),Boolean)
            End Get
            Set
                Me(Me.table_AgentCalsavo.BumiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
