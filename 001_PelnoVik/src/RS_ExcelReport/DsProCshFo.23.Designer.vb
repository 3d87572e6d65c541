Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetGLBankBalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetGLBankBalance As sp_GetGLBankBalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablesp_GetGLBankBalance.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetGLBankBalance.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablesp_GetGLBankBalance.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLBankBalanceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetGLBankBalance.GLBankBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLBankBalanceNull()
            Me(Me.tablesp_GetGLBankBalance.GLBankBalanceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenCashProjectionSummarywithGLBankBalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenCashProjectionSummarywithGLBankBalance As sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenCashProjectionSummarywithGLBankBalance = CType(Me.Table,sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GenCashProjectionSummarywithGLBankBal"& _ 
                            "ance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_GenCashProjectionSummarywithGLBan"& _ 
                            "kBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SetDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.SetDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetDate' in table 'sp_GenCashProjectionSummarywithGLBankBalanc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.SetDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.TotalSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSum' in table 'sp_GenCashProjectionSummarywithGLBankBalanc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.TotalSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'sp_GenCashProjectionSummarywithGLBankBala"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSetDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.SetDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSetDateNull()
            Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.SetDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalSumNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.TotalSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalSumNull()
            Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.TotalSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCategoryNull()
            Me(Me.tablesp_GenCashProjectionSummarywithGLBankBalance.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class rptCshPlacementSlipToTrusteeRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptCshPlacementSlipToTrustee As rptCshPlacementSlipToTrusteeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptCshPlacementSlipToTrustee = CType(Me.Table,rptCshPlacementSlipToTrusteeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshTrnID() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qCshTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qCshTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.RateColumn),Double)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityPrinciple() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.MaturityPrincipleColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.MaturityPrincipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiquidityProceed() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.LiquidityProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.LiquidityProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proceed() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.ProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.ProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qCshTypeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qCshTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceBankAccNo() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.SourceBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.SourceBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Integer
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.RolloverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.RolloverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TenorColumn),Integer)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIDealer() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.FIDealerColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.FIDealerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestRM() As Decimal
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.InterestRMColumn),Decimal)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.InterestRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'rptCshPlacementSlipToTrustee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.FundNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
