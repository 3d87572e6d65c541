' Gives the sp_GenerateEInvoice row of the DsProGenGST typed DataSet strongly typed read/write
' properties, each tied to one column through the row's tablesp_GenerateEInvoice table reference.
' Every getter reads the cell through the DataRow default indexer, converts the Object with CType,
' and turns a failed conversion, typically a DBNull cell, into a StrongTypingException naming the
' column and table. Every setter writes its value straight back through the same indexer, so the
' DataRow's own type checks and change tracking apply. The properties share no state beyond the
' row and its table reference, and none depends on another having been called first. A caller
' reading a column that may be empty must test it first, for example with DataRow.IsNull on that
' column, or catch the exception.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateEInvoiceRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Exposes the ExchangeRate cell as Decimal. DebuggerNonUserCode lets Just My Code
            ''' stepping pass over the accessor. GeneratedCode marks it as emitted by the typed
            ''' DataSet generator, so hand edits in this member are replaced when that generator
            ''' runs again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ExchangeRate() As Decimal
                Get
                    Try 
                        ' Me(column) is the DataRow indexer and returns Object. CType then applies
                        ' the Visual Basic runtime conversion, which yields the Decimal when the
                        ' cell holds a number and raises InvalidCastException when it holds
                        ' DBNull.Value.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.ExchangeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The InvalidCastException is passed on as the inner exception, so a
                        ' handler catching StrongTypingException can still inspect the conversion
                        ' failure. The getter never falls back to a default such as 0 for an empty
                        ' cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer, which converts the value to the
                    ' column's data type or throws, and records the change in the row's RowState
                    ' and versions. Because value is a Decimal, this setter cannot store DBNull;
                    ' clearing the cell takes a direct write of DBNull.Value through the indexer.
                    Me(Me.tablesp_GenerateEInvoice.ExchangeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FrequencyOfBilling is returned as the raw String in the cell. An empty string comes
            ''' back as "", while a DBNull cell throws, so the two states stay distinct for callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FrequencyOfBilling() As String
                Get
                    Try 
                        ' CType from Object to String does not map DBNull to Nothing or to an
                        ' empty string; the runtime raises InvalidCastException, which the Catch
                        ' below rewraps.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.FrequencyOfBillingColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split with & only for line length. The two pieces join
                        ' into one constant, the same text the other properties build on a single
                        ' line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FrequencyOfBilling' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.FrequencyOfBillingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BillingPeriod is handed back exactly as stored. No parsing into dates or a range
            ''' happens here, so any format rules belong to whatever fills the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BillingPeriod() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BillingPeriodColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BillingPeriod' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing a String replaces the whole cell. There is no trimming or length
                    ' check in this setter, so any limit comes from the column definition enforced
                    ' by the indexer.
                    Me(Me.tablesp_GenerateEInvoice.BillingPeriodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IRBMNo follows the same read-convert-rewrap pattern. Its name appears both in the
            ''' column reference and in the exception text, so renaming the column means updating
            ''' both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property IRBMNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.IRBMNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IRBMNo' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.IRBMNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Classification is a plain String column accessor. The getter does no lookup or
            ''' validation of the value against any list.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Classification() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.ClassificationColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Classification' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.ClassificationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DescriptionOfProduct can hold free text. Like every String getter here, it throws
            ''' rather than returning Nothing when the cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DescriptionOfProduct() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DescriptionOfProductColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' This message is split at a different character than the others; the
                        ' concatenated result is still the full sentence naming
                        ' DescriptionOfProduct.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DescriptionOfProduct' in table 'sp_GenerateEInvoice' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.DescriptionOfProductColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitPrice uses Decimal, which keeps the scale of the stored value. A cell holding
            ''' 12.50 comes back as 12.50 with two decimal places rather than as a binary
            ''' floating-point approximation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitPrice() As Decimal
                Get
                    Try 
                        ' If the column stores another numeric type, CType converts it to Decimal
                        ' through the Visual Basic runtime. Only a value that cannot convert,
                        ' DBNull included, reaches the Catch.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.UnitPriceColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.UnitPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TaxType is kept as a String; nothing in this row class ties its value to TaxRate or
            ''' TaxAmount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TaxType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TaxRate is read as stored, with no scaling. A cell holding 6 comes back as 6, not
            ''' 0.06, and no amount is derived from it here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TaxRate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TaxAmount is an independent column. Setting TaxRate or UnitPrice through this class
            ''' does not recompute it, so callers that change one must keep the others consistent
            ''' themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TaxAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property and column keep the spelling TaxCurrenyCode. Callers bind to that exact
            ''' name, so changing it here alone would break both them and the table mapping.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TaxCurrenyCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TaxCurrenyCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCurrenyCode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TaxCurrenyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DetailsOfTaxExemption is a String column; a row without exemption details must hold
            ''' either text or DBNull, and the DBNull case throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DetailsOfTaxExemption() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DetailsOfTaxExemptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DetailsOfTaxExemption' in table 'sp_GenerateEInvoice' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.DetailsOfTaxExemptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmountExemptedFromTax is read as Decimal with the same DBNull rule, so a zero
            ''' exemption has to be stored as 0 to be readable without an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AmountExemptedFromTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.AmountExemptedFromTaxColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmountExemptedFromTax' in table 'sp_GenerateEInvoice' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.AmountExemptedFromTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SubTotal is read and written as stored; this class does not sum line amounts into
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SubTotal() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SubTotalColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SubTotal' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SubTotalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalExcludeTax and TotalIncludeTax are separate columns. Writing one through its
            ''' setter leaves the other unchanged, so for example raising TotalExcludeTax from 100
            ''' to 110 keeps TotalIncludeTax at its old value until it is set too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalExcludeTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalExcludeTaxColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalExcludeTax' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalExcludeTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalIncludeTax follows the same Decimal pattern. Its getter does not add TaxAmount
            ''' to TotalExcludeTax; it returns only what the cell holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalIncludeTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalIncludeTaxColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalIncludeTax' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalIncludeTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalNetAmt is another stand-alone Decimal cell with the usual
            ''' DBNull-to-StrongTypingException rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalNetAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalNetAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNetAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalNetAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalPayableAmt is returned as stored. Any relation to TotalNetAmt and RoundingAmt
            ''' is not enforced by this row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalPayableAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalPayableAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPayableAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalPayableAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RoundingAmt is a Decimal and can carry a negative value as well as a positive one;
            ''' the getter passes either through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RoundingAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.RoundingAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.RoundingAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotalTaxAmtPerTaxType is read from its own column. The row keeps one value per row,
            ''' so any per-type grouping happens outside these accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TotalTaxAmtPerTaxType() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TotalTaxAmtPerTaxTypeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Split message constant again; the joined text names
                        ' TotalTaxAmtPerTaxType and the sp_GenerateEInvoice table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTaxAmtPerTaxType' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TotalTaxAmtPerTaxTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Quantity is Decimal rather than an integer type, so fractional quantities such as
            ''' 2.5 read back exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Quantity() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.QuantityColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.QuantityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Measurement is held as a String with no unit conversion or check in this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Measurement() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.MeasurementColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Measurement' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.MeasurementColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DiscountRate is returned as stored. As with TaxRate, nothing here derives
            ''' DiscountAmount from it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DiscountRate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DiscountRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.DiscountRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DiscountAmount is an independent Decimal cell. Keeping it consistent with
            ''' DiscountRate and UnitPrice is the caller's job when writing through these setters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DiscountAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.DiscountAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.DiscountAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FeeChargeRate follows the same Decimal read-convert-rewrap pattern as the other rate
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FeeChargeRate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.FeeChargeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FeeChargeRate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.FeeChargeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FeeChargeAmt is stored separately from FeeChargeRate; the setter writes only this
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property FeeChargeAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.FeeChargeAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FeeChargeAmt' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.FeeChargeAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentMode is a String cell returned as-is, with no mapping to a fixed set of
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaymentMode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentModeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentMode' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentModeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SupplierBankAccountNo is a String, so leading zeros and separators survive a round
            ''' trip through the getter and setter unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SupplierBankAccountNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierBankAccountNo' in table 'sp_GenerateEInvoice' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BuyerBankAccountNo uses the same String handling as the supplier account column, and
            ''' throws on DBNull in the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BuyerBankAccountNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BuyerBankAccountNo' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentTerms is free text as far as this accessor is concerned; no parsing or
            ''' validation is applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaymentTerms() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentTermsColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerms' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentTermsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the other amount properties, PaymentAmount is typed String. Callers needing
            ''' arithmetic must convert it themselves, and a Decimal assigned to this property is
            ''' converted to String before it reaches the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaymentAmount() As String
                Get
                    Try 
                        ' The CType to String succeeds for any non-null cell the Visual Basic
                        ' runtime can render as text; only DBNull or an unconvertible object takes
                        ' the Catch path.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentAmountColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentAmount' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentAmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        ' The stored DateTime is returned as-is; the getter does no time-zone
                        ' adjustment and does not strip the time part.
                        Return CType(Me(Me.tablesp_GenerateEInvoice.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentDate follows the same rule as TradeDate: read a Date or throw
            ''' StrongTypingException when the cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaymentDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentDate' in table 'sp_GenerateEInvoice' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Date always writes a real value, so this setter cannot mark the
                    ' payment date as absent; that requires writing DBNull.Value through the
                    ' indexer.
                    Me(Me.tablesp_GenerateEInvoice.PaymentDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentReferenceNo is stored as a String, keeping any letters or leading zeros in
            ''' the reference intact.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaymentReferenceNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.PaymentReferenceNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentReferenceNo' in table 'sp_GenerateEInvoice' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenerateEInvoice.PaymentReferenceNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BillReferenceNumber is the same String pattern: the getter converts the cell or
            ''' rewraps the cast failure, and the setter writes through the DataRow indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BillReferenceNumber() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenerateEInvoice.BillReferenceNumberColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BillReferenceNumber' in table 'sp_GenerateEInvoice' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' As with every setter in this class, the indexer write marks the row as
                    ' modified, which affects what a later AcceptChanges or data adapter update
                    ' treats as changed.
                    Me(Me.tablesp_GenerateEInvoice.BillReferenceNumberColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
