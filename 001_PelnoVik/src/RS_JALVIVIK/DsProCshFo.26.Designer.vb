Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpCYDATRAWithdrawalProcessRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ProcessDateColumn) = value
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
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurr() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.SettCurrColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.SettCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpMngFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.MngFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.MngFeeTaxColumn) = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.CustFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.CustFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpPerformanceFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpPerformanceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpPerformanceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PerfFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PerfFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBankCharges() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpBankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpMaintenanceFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMaintenanceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpMaintenanceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpWrapFee() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpWrapFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.ExpWrapFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WrapFeeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.WrapFeeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.WrapFeeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.TypeColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.TypeColumn) = value
            End Set
        End Property
        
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
        Public Property PayCurr() As String
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.PayCurrColumn),String)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.PayCurrColumn) = value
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
        Public Property Inactive() As Boolean
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.InactiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.InactiveColumn) = value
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
        Public Property HandlingChargesMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.HandlingChargesMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.HandlingChargesMYRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTAmountMYR() As Decimal
            Get
                Return CType(Me(Me.tableTmpCYDATRAWithdrawalProcess.SSTAmountMYRColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpCYDATRAWithdrawalProcess.SSTAmountMYRColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BreachDTRow
        Inherits Global.System.Data.DataRow
        
        Private tableBreachDT As BreachDTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBreachDT = CType(Me.Table,BreachDTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvailableLimit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.AvailableLimitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailableLimit' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.AvailableLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.qEventTrxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventTrxID' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Approved() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.ApprovedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.ApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.LimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitType' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.UpdatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.UpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Breach() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreachDT.BreachColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Breach' in table 'BreachDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreachDT.BreachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tableBreachDT.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tableBreachDT.qStockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tableBreachDT.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
