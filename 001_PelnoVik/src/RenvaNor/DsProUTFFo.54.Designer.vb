Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UTFEntryViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tableUTFEntryView.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tableUTFEntryView.ExcludeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.CancelByColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriAccountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableUTFEntryView.OriAccountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriAccountCode' in table 'UTFEntryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTFEntryView.OriAccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUTFEntryView.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'UTFEntryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTFEntryView.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tableUTFEntryView.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tableUTFEntryView.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUTFEntryView.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'UTFEntryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTFEntryView.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriAccountCodeNull() As Boolean
            Return Me.IsNull(Me.tableUTFEntryView.OriAccountCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriAccountCodeNull()
            Me(Me.tableUTFEntryView.OriAccountCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tableUTFEntryView.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tableUTFEntryView.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableUTFEntryView.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableUTFEntryView.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_CheckUTFFOPosRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_CheckUTFFOPos As sp_CheckUTFFOPosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_CheckUTFFOPos = CType(Me.Table,sp_CheckUTFFOPosDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGenIncomeDistributionRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGenIncomeDistribution As spGenIncomeDistributionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGenIncomeDistribution = CType(Me.Table,spGenIncomeDistributionDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spEODUpdateReInvUnitRow
        Inherits Global.System.Data.DataRow
        
        Private tablespEODUpdateReInvUnit As spEODUpdateReInvUnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespEODUpdateReInvUnit = CType(Me.Table,spEODUpdateReInvUnitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.qEventIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventID' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.qEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.ExDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExDate' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.ExDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.ReInvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReInvDate' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.ReInvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReInvPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.ReInvPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReInvPrice' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.ReInvPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistPerUnit() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.DistPerUnitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistPerUnit' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.DistPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.TotalUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnit' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.TotalUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewUnitPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.NewUnitPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewUnitPrice' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.NewUnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.TotalDistColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalDist' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.TotalDistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.NetAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAmount' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.NetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtPayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dtPayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtPayDate' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dtPayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntitlementDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.EntitlementDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntitlementDate' in table 'spEODUpdateReInvUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.EntitlementDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dTotDE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dTotDEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dTotDE' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dTotDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dTotTaxableInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dTotTaxableIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dTotTaxableInc' in table 'spEODUpdateReInvUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dTotTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dTotLocTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dTotLocTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dTotLocTax' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dTotLocTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dTotForTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dTotForTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dTotForTax' in table 'spEODUpdateReInvUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dTotForTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dTotNonAllowExp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dTotNonAllowExpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dTotNonAllowExp' in table 'spEODUpdateReInvUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dTotNonAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dTotNonTaxableInc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dTotNonTaxableIncColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dTotNonTaxableInc' in table 'spEODUpdateReInvUnit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dTotNonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dDistWTHTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespEODUpdateReInvUnit.dDistWTHTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDistWTHTaxRate' in table 'spEODUpdateReInvUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespEODUpdateReInvUnit.dDistWTHTaxRateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
