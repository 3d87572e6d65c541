Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenerateCreditNoteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BillingPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingPeriod' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BillingPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IRBMNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.IRBMNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRBMNo' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.IRBMNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Classification() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.ClassificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Classification' in table 'sp_GenerateCreditNote' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.ClassificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescriptionOfProduct() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.DescriptionOfProductColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescriptionOfProduct' in table 'sp_GenerateCreditNote' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.DescriptionOfProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.UnitPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmount' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxCurrenyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TaxCurrenyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCurrenyCode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TaxCurrenyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetailsOfTaxExemption() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.DetailsOfTaxExemptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailsOfTaxExemption' in table 'sp_GenerateCreditNote' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.DetailsOfTaxExemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountExemptedFromTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.AmountExemptedFromTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountExemptedFromTax' in table 'sp_GenerateCreditNote' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.AmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubTotal' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalExcludeTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TotalExcludeTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalExcludeTax' in table 'sp_GenerateCreditNote' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TotalExcludeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalIncludeTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TotalIncludeTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalIncludeTax' in table 'sp_GenerateCreditNote' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TotalIncludeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalNetAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TotalNetAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNetAmt' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TotalNetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalPayableAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TotalPayableAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPayableAmt' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TotalPayableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundingAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.RoundingAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingAmt' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.RoundingAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalTaxAmtPerTaxType() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TotalTaxAmtPerTaxTypeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTaxAmtPerTaxType' in table 'sp_GenerateCreditNote' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TotalTaxAmtPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Measurement() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.MeasurementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Measurement' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.MeasurementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.DiscountRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountRate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.DiscountRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.DiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAmount' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeChargeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.FeeChargeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeChargeRate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.FeeChargeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeChargeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.FeeChargeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeChargeAmt' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.FeeChargeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentMode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.PaymentModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentMode' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.PaymentModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierBankAccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierBankAccountNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierBankAccountNo' in table 'sp_GenerateCreditNote' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.SupplierBankAccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyerBankAccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerBankAccountNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerBankAccountNo' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BuyerBankAccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.PaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerms' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.PaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.PaymentAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentAmount' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.PaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentDate' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentReferenceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.PaymentReferenceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentReferenceNo' in table 'sp_GenerateCreditNote' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.PaymentReferenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.BillReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillReferenceNumber' in table 'sp_GenerateCreditNote' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.BillReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MYRAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.MYRAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MYRAmount' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.MYRAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCreditNote.qCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCompanyID' in table 'sp_GenerateCreditNote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCreditNote.qCompanyIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
