Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexExpPaymentTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexExpPaymentTrn As LorvoVexExpPaymentTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.MngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPE() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.OPEColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.OPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST_GST() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.SST_GSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.SST_GSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST_GSTRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.SST_GSTRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.SST_GSTRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFlag() As String
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.UploadFlagColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.UploadFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenPVFlag() As Short
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.GenPVFlagColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.GenPVFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExMJFlag() As Short
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.ExMJFlagColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.ExMJFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalID() As String
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.JournalIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.JournalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.CancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancelDate' in table 'LorvoVexExpPaymentTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.CancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancelBy' in table 'LorvoVexExpPaymentTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PrintDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintDate' in table 'LorvoVexExpPaymentTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.PrintDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PrintByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintBy' in table 'LorvoVexExpPaymentTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.PrintByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexExpPaymentTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexExpPaymentTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOExpPayeeCalsavoRow() As aaDORDAVIOExpPayeeCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo")),aaDORDAVIOExpPayeeCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPayeeCalsavo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOExpPaymentTypeCalsavoRow() As aaDORDAVIOExpPaymentTypeCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo")),aaDORDAVIOExpPaymentTypeCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexExpPaymentTrn.CancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCancelDateNull()
            Me(Me.tableLorvoVexExpPaymentTrn.CancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCancelByNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexExpPaymentTrn.CancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCancelByNull()
            Me(Me.tableLorvoVexExpPaymentTrn.CancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrintDateNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexExpPaymentTrn.PrintDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrintDateNull()
            Me(Me.tableLorvoVexExpPaymentTrn.PrintDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrintByNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexExpPaymentTrn.PrintByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrintByNull()
            Me(Me.tableLorvoVexExpPaymentTrn.PrintByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetFundExpenses4TranApprovalRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetFundExpenses4TranApproval As sp_GetFundExpenses4TranApprovalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetFundExpenses4TranApproval = CType(Me.Table,sp_GetFundExpenses4TranApprovalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentID() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.qPaymentIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.qPaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalID() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.JournalIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.JournalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFlag() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.UploadFlagColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.UploadFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_GetFundExpenses4TranApproval' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvoiceDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.InvoiceDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.InvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExpType() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.qExpTypeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.qExpTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PVExpTypeDesc() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.PVExpTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.PVExpTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraDesc() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.ExtraDescColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.ExtraDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccrualCurrency() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.AccrualCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.AccrualCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCurrency() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.PayCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.PayCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.MngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPE() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.OPEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.OPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST_GST() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.SST_GSTColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.SST_GSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashAvailable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.CashAvailableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashAvailable' in table 'sp_GetFundExpenses4TranApproval' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.CashAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetFundExpenses4TranApproval.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetFundExpenses4TranApproval.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetFundExpenses4TranApproval.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_GetFundExpenses4TranApproval.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCashAvailableNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetFundExpenses4TranApproval.CashAvailableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCashAvailableNull()
            Me(Me.tablesp_GetFundExpenses4TranApproval.CashAvailableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaAAAEInvoiceCounterPartyCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAEInvoiceCounterPartyCalsavo As aaAAAEInvoiceCounterPartyCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaAAAEInvoiceCounterPartyCalsavo = CType(Me.Table,aaAAAEInvoiceCounterPartyCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterPartyCode() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CounterPartyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CounterPartyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterPartyName() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CounterPartyNameColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CounterPartyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIN() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.TINColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.TINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegistrationNo() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.RegistrationNoColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.RegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTNo() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.SSTNoColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.SSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address1() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.Address1Column),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address2() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.Address2Column),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.Address2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
