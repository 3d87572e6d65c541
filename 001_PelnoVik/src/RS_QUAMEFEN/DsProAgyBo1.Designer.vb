Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentAccountHstRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentAccountHst As _AgentAccountHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommPaid() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.CommPaidColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CommPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommPaidGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.CommPaidGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CommPaidGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFOverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFOverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFOverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFLendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFLendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFLendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFBaseComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFBaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFBaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummEarn() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFCummEarnColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCummEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummPaid() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFCummPaidColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCummPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummPaidGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BFCummPaidGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BFCummPaidGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentAccountHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentAccountHstDetailRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentAccountHstDetail As _AgentAccountHstDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentAccountHstDetail = CType(Me.Table,_AgentAccountHstDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property closeDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.closeDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.closeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.CurrencyColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrevCloseDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.PrevCloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.PrevCloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolume() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleVolumeColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolwComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleVolwCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleVolwCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleAgencyComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleAgencyCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleAgencyCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleLendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleLendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleLendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleOverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.SaleOverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.SaleOverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.BaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.BaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.BaseCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.BaseCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.OverrideCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.OverrideCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.LendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.LendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.LendingCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.LendingCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHstDetail.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHstDetail.TotalCommEarnColumn) = value
            End Set
        End Property
        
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
    Partial Public Class _AgentOverrideHistoryRow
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
        
    End Class
    
End Class
End Namespace
