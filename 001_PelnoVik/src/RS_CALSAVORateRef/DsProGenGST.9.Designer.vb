Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpEInvoiceHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableTmpEInvoiceHst As TmpEInvoiceHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxCurrenyCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TaxCurrenyCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TaxCurrenyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetailsOfTaxExemption() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DetailsOfTaxExemptionColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DetailsOfTaxExemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountExemptedFromTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.AmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.AmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalExcludeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TotalExcludeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TotalExcludeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalIncludeTax() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TotalIncludeTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TotalIncludeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalNetAmt() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TotalNetAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TotalNetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalPayableAmt() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TotalPayableAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TotalPayableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundingAmt() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.RoundingAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.RoundingAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalTaxAmtPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TotalTaxAmtPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TotalTaxAmtPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Measurement() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.MeasurementColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.MeasurementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRate() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DiscountRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DiscountRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeChargeRate() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.FeeChargeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.FeeChargeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeChargeAmt() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.FeeChargeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.FeeChargeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.PaymentModeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.PaymentModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierBankAccountNo() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.SupplierBankAccountNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.SupplierBankAccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerBankAccountNo() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.BuyerBankAccountNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.BuyerBankAccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentTerms() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.PaymentTermsColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.PaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.PaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.PaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentReferenceNo() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.PaymentReferenceNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.PaymentReferenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillReferenceNumber() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.BillReferenceNumberColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.BillReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MYRAmount() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.MYRAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.MYRAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnMsg() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.ReturnMsgColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.ReturnMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrorNo() As Integer
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.ErrorNoColumn),Integer)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.ErrorNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.ClassCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.ClassCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.GLCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingStart() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.BillingStartColumn),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.BillingStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingEnd() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.BillingEndColumn),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.BillingEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceSystem() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.SourceSystemColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.SourceSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntityCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.EntityCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.EntityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BranchCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.BranchCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.BranchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.ProductCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.ProductCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnCode() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.TrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.TrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserID() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFlag() As Integer
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.EInvoiceFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.EInvoiceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DefaultNoColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DefaultNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultDt() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DefaultDtColumn),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DefaultDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultAmt() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DefaultAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DefaultAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultNo2() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DefaultNo2Column),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DefaultNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultDt2() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DefaultDt2Column),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DefaultDt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultAmt2() As Decimal
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.DefaultAmt2Column),Decimal)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.DefaultAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableTmpEInvoiceHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableTmpEInvoiceHst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenerateEInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateEInvoice As sp_GenerateEInvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenerateEInvoice = CType(Me.Table,sp_GenerateEInvoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEInvoiceID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.qEInvoiceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEInvoiceID' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.qEInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierName' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerName' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.BuyerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierTIN' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierIDType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierIDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierIDType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierIDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierIC() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierIC' in table 'sp_GenerateEInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateEInvoice.SupplierICColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
