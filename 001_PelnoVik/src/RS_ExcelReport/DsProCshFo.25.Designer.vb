Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpCYDATRAWithdrawalProcessRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.StatusColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateToMYR() As Double
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExchgRateToMYRColumn),Double)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExchgRateToMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossAmountMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.NetAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.NetAmountMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBankChargesMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChequeNo() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MiddleExchangeRate() As Double
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.MiddleExchangeRateColumn),Double)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.MiddleExchangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessedDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChequeDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ChequeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDateOne() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateOneColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportDateTwo() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateTwoColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ReportDateTwoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApproveDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ApproveDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ApproveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMode() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PaymentModeColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PaymentModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestApproveDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApproveDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApproveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestApprovedBy() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApprovedByColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.RequestApprovedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenFeeDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GenFeeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GenFeeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpCustFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpCustFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpCustFeeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenCashPoolFundComponentRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenCashPoolFundComponent As sp_GenCashPoolFundComponentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenCashPoolFundComponent = CType(Me.Table,sp_GenCashPoolFundComponentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrency' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLBankBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLBankBalance' in table 'sp_GenCashPoolFundComponent' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inflow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inflow' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Outflow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outflow' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'sp_GenCashPoolFundComponent' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyNull()
            Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLBankBalanceNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLBankBalanceNull()
            Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInflowNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.InflowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInflowNull()
            Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOutflowNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.OutflowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOutflowNull()
            Me(Me.tablesp_GenCashPoolFundComponent.OutflowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            Me(Me.tablesp_GenCashPoolFundComponent.MarketValueSCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoCshBufferSettingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoCshBufferSettingCalsavo As FoCshBufferSettingCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCshBufferSettingCalsavo = CType(Me.Table,FoCshBufferSettingCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BufferPercentage() As Double
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.BufferPercentageColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.BufferPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BufferAbsolute() As Decimal
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.BufferAbsoluteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.BufferAbsoluteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshBufferSettingCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshBufferSettingCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenCashProjectionSummaryTotalSumSameDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenCashProjectionSummaryTotalSumSameDate As sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenCashProjectionSummaryTotalSumSameDate = CType(Me.Table,sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GenCashProjectionSummaryTotalSumSam"& _ 
                            "eDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_GenCashProjectionSummaryTotalSum"& _ 
                            "SameDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SetDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetDate' in table 'sp_GenCashProjectionSummaryTotalSumSameDa"& _ 
                            "te' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashProjectionSummaryTotalSumSameDate.SetDateColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
