' Gives typed access to each column of one sp_GenerateEInvoice row, so callers read ExchangeRate,
' TaxAmount, PaymentDate and the rest as Decimal, String or Date instead of Object. Each getter
' reads the cell through the DataRow indexer, using the matching column object from
' tablesp_GenerateEInvoice as the key, and converts it with CType. If that conversion throws
' InvalidCastException, most often because the cell holds DBNull, the getter rethrows it as a
' StrongTypingException that names the column and table. Each setter writes back through the same
' indexer, and no property keeps state of its own. Option Strict Off lets code in this file use
' late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateEInvoiceRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over these accessors when Just
            ''' My Code is on, so stepping from calling code moves straight past the cast and the
            ''' catch instead of stopping inside them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchangeRate() As Decimal
                Get
                    ' A stored 4.25 comes back as 4.25D. A DBNull cell fails the Decimal
                    ' conversion and lands in the catch below, so when the column may be empty,
                    ' callers must test the cell with DataRow.IsNull before reading this property.
                    Try 
                        ' Indexing by the DataColumn object rather than by its name skips a name
                        ' lookup on every read. The column must belong to this row's table, or the
                        ' indexer throws ArgumentException before any cast is tried.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.ExchangeRateColumn),Decimal)
                    Catch e As InvalidCastException
                        ' Only InvalidCastException is caught. Other failures pass through
                        ' unwrapped: reading a deleted row, for example, raises
                        ' DeletedRowInaccessibleException. The original exception is kept as the
                        ' inner exception, so the real conversion error can still be inspected.
                        Throw New StrongTypingException("The value for column 'ExchangeRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a value raises the table's ColumnChanging and ColumnChanged events
                    ' and marks an unchanged row as Modified. Because the property type is
                    ' Decimal, this setter can never put DBNull into the cell.
                    Me(Me.tablesp_GenerateEInvoice.ExchangeRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FrequencyOfBilling() As String
                Get
                    ' Strings are handled the same way. CType from a DBNull cell to String throws
                    ' InvalidCastException rather than returning Nothing or an empty string, so an
                    ' empty cell still ends in the catch.
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.FrequencyOfBillingColumn),String)
                    Catch e As InvalidCastException
                        ' The message literal is split in two and joined with the & operator. A
                        ' search of the source for the whole message on one line will not find it,
                        ' although the text at run time matches the other properties' messages.
                        Throw New StrongTypingException("The value for column 'FrequencyOfBilling' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' A String is stored as given. If the DataRow cannot convert the value to the
                    ' column's declared type, the indexer throws ArgumentException here, and the
                    ' cell keeps its old value.
                    Me(Me.tablesp_GenerateEInvoice.FrequencyOfBillingColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BillingPeriod() As String
                Get
                    Try 
                        ' The text is returned exactly as the cell holds it. This getter does no
                        ' trimming, padding or format check, so any rule about what a billing
                        ' period looks like must be enforced by whoever fills the row.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BillingPeriodColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BillingPeriod' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BillingPeriodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IRBMNo() As String
                Get
                    Try 
                        ' A missing IRBMNo surfaces as StrongTypingException, not as Nothing. Code
                        ' that treats this number as optional must check the cell for DBNull
                        ' before touching the property.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.IRBMNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IRBMNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.IRBMNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Classification() As String
                Get
                    Try 
                        ' Reading Classification depends only on its own cell. Other columns of
                        ' the same row being DBNull does not affect this getter.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.ClassificationColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Classification' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.ClassificationColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DescriptionOfProduct() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DescriptionOfProductColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DescriptionOfProduct' in table 'sp_GenerateEInvoice' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing a description replaces the whole cell value; nothing is appended or
                    ' merged with the earlier text.
                    Me(Me.tablesp_GenerateEInvoice.DescriptionOfProductColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitPrice() As Decimal
                Get
                    Try 
                        ' Decimal keeps the scale it was stored with, so a cell holding 12.50
                        ' returns 12.50D, and its ToString output still shows the trailing zero.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.UnitPriceColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitPrice' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing UnitPrice does not recompute SubTotal, TaxAmount or any total. Each
                    ' setter in this class writes only its own cell, so amounts that depend on
                    ' this one must be set separately.
                    Me(Me.tablesp_GenerateEInvoice.UnitPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxType() As String
                Get
                    Try 
                        ' Tax type is returned as plain text. No list of accepted values is
                        ' checked here, so a mistyped code is stored and read back unchanged.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxRate() As Decimal
                Get
                    Try 
                        ' The rate is returned exactly as stored, and nothing here scales it.
                        ' Whether a value of 6 means six percent or a fraction is fixed by the
                        ' data, and code that computes tax from it must follow the same
                        ' convention.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxRateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxAmount() As Decimal
                Get
                    Try 
                        ' TaxAmount is read independently of TaxRate. No check here ties it to the
                        ' rate times an amount, so a row can hold a rate of 6 and any tax amount.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxAmountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Decimal is accepted, including zero and negative values. Range checks
                    ' must happen before this setter is called.
                    Me(Me.tablesp_GenerateEInvoice.TaxAmountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxCurrenyCode() As String
                Get
                    Try 
                        ' Callers must use the spelling TaxCurrenyCode as it stands. It matches
                        ' TaxCurrenyCodeColumn and the column name that appears in the exception
                        ' message.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxCurrenyCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TaxCurrenyCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxCurrenyCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DetailsOfTaxExemption() As String
                Get
                    Try 
                        ' An exemption description may legitimately be absent, but this getter
                        ' still throws on DBNull, so test the cell first when a row has no
                        ' exemption.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DetailsOfTaxExemptionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DetailsOfTaxExemption' in table 'sp_GenerateEInvoice' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.DetailsOfTaxExemptionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmountExemptedFromTax() As Decimal
                Get
                    Try 
                        ' Zero and DBNull differ here. A stored 0 returns 0D, while DBNull throws,
                        ' so a row with no exemption must hold 0 if this property is to be read
                        ' without a prior null check.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.AmountExemptedFromTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AmountExemptedFromTax' in table 'sp_GenerateEInvoice' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.AmountExemptedFromTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubTotal() As Decimal
                Get
                    Try 
                        ' SubTotal is a stored value, not a sum. The getter does not add up
                        ' UnitPrice and Quantity, so a stale SubTotal stays stale until it is
                        ' written again.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SubTotalColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SubTotal' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SubTotalColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalExcludeTax() As Decimal
                Get
                    Try 
                        ' The value excluding tax is read as stored. It is not derived from
                        ' SubTotal or DiscountAmount at read time.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalExcludeTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalExcludeTax' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalExcludeTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalIncludeTax() As Decimal
                Get
                    Try 
                        ' With TotalExcludeTax 100.00 and TotalIncludeTax 106.00 in the row, each
                        ' getter returns its own cell; neither getter checks that the difference
                        ' matches TaxAmount.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalIncludeTaxColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The trailing empty literal joined here leaves the message text
                        ' unchanged; it only closes the concatenation.
                        Throw New StrongTypingException("The value for column 'TotalIncludeTax' in table 'sp_GenerateEInvoice' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalIncludeTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalNetAmt() As Decimal
                Get
                    Try 
                        ' The net amount comes back exactly as stored, with its stored scale, and
                        ' no rounding is applied in the getter.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalNetAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalNetAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalNetAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalPayableAmt() As Decimal
                Get
                    Try 
                        ' The payable amount is read without reference to RoundingAmt. If the
                        ' stored payable already includes rounding, adding RoundingAmt again would
                        ' count it twice, so callers must know which figure the data holds.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalPayableAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalPayableAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalPayableAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RoundingAmt() As Decimal
                Get
                    Try 
                        ' Negative values pass through unchanged, so a stored rounding adjustment
                        ' of -0.02 is returned as -0.02D.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.RoundingAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RoundingAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.RoundingAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalTaxAmtPerTaxType() As Decimal
                Get
                    Try 
                        ' This getter returns one stored figure per row. Grouping by TaxType or
                        ' adding across rows is left to the caller, since nothing in this class
                        ' reads more than one row.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalTaxAmtPerTaxTypeColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalTaxAmtPerTaxType' in table 'sp_GenerateEInvoice' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalTaxAmtPerTaxTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Quantity() As Decimal
                Get
                    Try 
                        ' Quantity is Decimal, so fractional amounts such as 2.5 are kept exactly
                        ' rather than being cut to a whole number.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.QuantityColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Quantity' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.QuantityColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Measurement() As String
                Get
                    Try 
                        ' The unit of measure is text read as stored. It is not checked against
                        ' Quantity, so a quantity of 2.5 with any unit string is accepted.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.MeasurementColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Measurement' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.MeasurementColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DiscountRate() As Decimal
                Get
                    Try 
                        ' Like TaxRate, the discount rate is not scaled here. A stored 10 comes
                        ' back as 10D, not 0.10D.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DiscountRateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DiscountRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting DiscountRate does not update DiscountAmount; the two are independent
                    ' cells and must be kept in step by the caller.
                    Me(Me.tablesp_GenerateEInvoice.DiscountRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DiscountAmount() As Decimal
                Get
                    Try 
                        ' A stored discount of 5.00 returns 5.00D whatever DiscountRate holds,
                        ' because this getter never looks at the rate.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DiscountAmountColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DiscountAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.DiscountAmountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FeeChargeRate() As Decimal
                Get
                    Try 
                        ' Fee rate and fee amount follow the same pattern as the discount pair:
                        ' two separate cells, each read and written on its own.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.FeeChargeRateColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FeeChargeRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.FeeChargeRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FeeChargeAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.FeeChargeAmtColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FeeChargeAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a fee amount leaves FeeChargeRate, the totals and TotalPayableAmt
                    ' unchanged.
                    Me(Me.tablesp_GenerateEInvoice.FeeChargeAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentMode() As String
                Get
                    Try 
                        ' Payment mode is plain text with no validation in this getter, so any
                        ' stored string, including an empty one, is returned as is; only DBNull
                        ' throws.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentModeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaymentMode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentModeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierBankAccountNo() As String
                Get
                    Try 
                        ' Account numbers are kept as String, so leading zeros survive a read,
                        ' where a numeric type would drop them.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SupplierBankAccountNo' in table 'sp_GenerateEInvoice' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerBankAccountNo() As String
                Get
                    Try 
                        ' A buyer row without an account number must still hold DBNull-free text
                        ' for this getter to succeed; an empty string reads back as empty, while
                        ' DBNull throws.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BuyerBankAccountNo' in table 'sp_GenerateEInvoice' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentTerms() As String
                Get
                    Try 
                        ' Payment terms are returned as free text; nothing here parses them into
                        ' days or dates.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentTermsColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaymentTerms' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentTermsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentAmount() As String
                Get
                    Try 
                        ' Unlike the other amount properties, PaymentAmount is a String, so the
                        ' value comes back as text. Arithmetic needs a conversion, and text such
                        ' as 1,500.00 parses differently depending on the culture used.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentAmountColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaymentAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A formatted number is stored as the exact text given. No formatting,
                    ' rounding or numeric check is applied, so 1500 and 1500.00 stay distinct
                    ' strings.
                    Me(Me.tablesp_GenerateEInvoice.PaymentAmountColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        ' A stored DateTime is returned as is, with its time part and Kind. A
                        ' DBNull date throws here instead of producing a default Date.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TradeDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TradeDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Date is a value type, so this setter cannot clear the cell. Assigning
                    ' Nothing stores the default Date value rather than DBNull.
                    Me(Me.tablesp_GenerateEInvoice.TradeDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentDate() As Date
                Get
                    Try 
                        ' PaymentDate is read without reference to TradeDate, and no ordering
                        ' between the two dates is checked.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaymentDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentReferenceNo() As String
                Get
                    Try 
                        ' A reference number is returned as stored text, so any leading zeros or
                        ' separators it holds are kept.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentReferenceNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PaymentReferenceNo' in table 'sp_GenerateEInvoice' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentReferenceNoColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BillReferenceNumber() As String
                Get
                    Try 
                        ' As with every property here, the getter reads only its own cell. Reading
                        ' BillReferenceNumber never fails because some other column in the row is
                        ' DBNull.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BillReferenceNumberColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BillReferenceNumber' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Writing the bill reference replaces the cell and raises the same
                    ' column-change events as every other setter. Any handler attached to the
                    ' table sees this change before the value is final.
                    Me(Me.tablesp_GenerateEInvoice.BillReferenceNumberColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
