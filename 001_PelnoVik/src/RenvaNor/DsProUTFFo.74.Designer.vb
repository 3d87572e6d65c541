Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetFoUTFTranApprovalByTradeDateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.ExcludeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchType() As Short
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SwitchTypeColumn),Short)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SwitchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwithcInPerc() As Double
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SwithcInPercColumn),Double)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.SwithcInPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptSendStatus() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.RptSendStatusColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.RptSendStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CancelByColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepGetFoUTFTranApprovalByTradeDate.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepGetFoUTFTranApprovalByTradeDate.StockNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaUTFIncomeDistEventRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaUTFIncomeDistEvent As aaUTFIncomeDistEventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFIncomeDistEvent = CType(Me.Table,aaUTFIncomeDistEventDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventID() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.qEventIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.qEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistType() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.DistTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.DistTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistNo() As Integer
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.DistNoColumn),Integer)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.DistNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashEPF() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.CashEPFColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.CashEPFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntitlementDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.EntitlementDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.EntitlementDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.ExDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.ExDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvAccDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.ReInvAccDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.ReInvAccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvestDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.ReInvestDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.ReInvestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossDistPerUnit() As Double
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.GrossDistPerUnitColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.GrossDistPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistributionPerUnit() As Double
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.DistributionPerUnitColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.DistributionPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.TotalUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinvestAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.ReinvestAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.ReinvestAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividendEqualization() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.DividendEqualizationColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.DividendEqualizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDistribution() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.TotalDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.TotalDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableIncome() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.TaxableIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.TaxableIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalTaxation() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.LocalTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.LocalTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignTaxation() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.ForeignTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.ForeignTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonAllowableExp() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.NonAllowableExpColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.NonAllowableExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.NonTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.NonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetDistAmount() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.NetDistAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.NetDistAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewUnitPrice() As Double
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.NewUnitPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.NewUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBeforeDistribution() As Double
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.NAVBeforeDistributionColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.NAVBeforeDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxRate() As Double
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.WTHTaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.WTHTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxAmt() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.WTHTaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.WTHTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinvestUnit() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.ReinvestUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.ReinvestUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxUnit() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.WTHTaxUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.WTHTaxUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.StatusColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusDesc() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.StatusDescColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.StatusDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastExecRecCount() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.LastExecRecCountColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.LastExecRecCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalRecords() As Decimal
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.TotalRecordsColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.TotalRecordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCoID() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.StockCoIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.StockCoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistEvent.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFIncomeDistEvent.LastKeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
