' Wraps one row of the SELDALIX_GenerateEODTransaction table in the DsProGenBo data set as typed
' properties, so callers can read and write trade, amount, fee, yield and date fields without
' indexing the row by hand. Every property follows the same path. The getter takes the DataColumn
' object from the row's tableSELDALIX_GenerateEODTransaction field, indexes the underlying DataRow
' with it, and converts the boxed result with CType; the setter stores the value back through the
' same indexer. No data lives in fields of this class: all state sits in the owning table's column
' storage. Only StockName turns a failed read into a StrongTypingException, and every other getter
' lets the conversion error escape as it is. Option Strict Off lets callers assign values of other
' types, so an out-of-range or unparsable value fails at run time rather than at compile time.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' PaymentEntity reads the row's default version. During a BeginEdit that is the
            ''' proposed text, otherwise it is the current one. On a row that has already been
            ''' deleted, the read throws DeletedRowInaccessibleException instead of returning the
            ''' last value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    ' The indexer returns Object, and CType converts it through Visual Basic's
                    ' runtime conversion. A DBNull cell makes that conversion throw
                    ' InvalidCastException, which this getter passes on unchanged.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn),String)
                End Get
                Set
                    ' Assigning through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. A ColumnChanging handler may replace the proposed
                    ' value, so the value read back right after the set is not necessarily the one
                    ' the caller passed.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode uses the same read and write path as PaymentEntity. Outside a BeginEdit
            ''' block each assignment is committed on its own, so any unique or foreign-key
            ''' constraint the table enforces on this column is checked at every set rather than
            ''' once at EndEdit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' The text comes back exactly as stored, with no trimming or case folding, so
                    ' "ABC " and "ABC" read back as two different codes.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is the only accessor in this row type that guards its read. A DBNull cell
            ''' cannot become a String, so the getter turns the resulting cast failure into a
            ''' StrongTypingException that names both the column and the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn),String)
                    Catch e As System.InvalidCastException
                        ' The caught InvalidCastException becomes the InnerException, so a handler
                        ' can still reach the original conversion message. Because the Catch
                        ' matches on the exception type alone, every cast failure from the line
                        ' above is reported with this DBNull wording.
                        Throw New System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODTransaction' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' The setter has no matching guard. A DBNull that reaches this column by any
                    ' other route is only noticed when the getter above next runs and throws.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContractNote uses the plain CType path, so a DBNull here surfaces as
            ''' InvalidCastException, not as the StrongTypingException StockName raises. A caller
            ''' that catches only one of the two exception types misses the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn),String)
                End Get
                Set
                    ' If the column has a MaxLength set, a longer string makes the indexer throw
                    ' ArgumentException here. A MaxLength of -1, the DataColumn default, places no
                    ' limit on length.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRateSF and the three yield properties after it are Double, unlike the Decimal
            ''' amount columns, so they carry binary rounding. For example, 0.1 + 0.2 stored through
            ''' a Double column reads back as 0.30000000000000004, while the same sum in a Decimal
            ''' column is exactly 0.3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' A stored Double passes through CType without rounding, so the value read
                    ' back has the same bits as the value last assigned.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn),Double)
                End Get
                Set
                    ' NaN and the infinities pass through this setter unchanged, and any later
                    ' arithmetic that uses a NaN value also yields NaN.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranYTM, SellYTM and AmortYTM are three separate columns. This class writes only the
            ''' named one on each set and never updates the others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn),Double)
                End Get
                Set
                    ' Under Option Strict Off a caller may assign a String. "5.25" is converted to
                    ' 5.25 using the current culture before the indexer runs, while "abc" throws
                    ' InvalidCastException and leaves the row untouched.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Culture matters only for String input. A Double passes straight through, and a
            ''' Decimal argument is converted to Double, which can lose digits beyond about 15 to 17
            ''' significant figures.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue and the amount and fee properties after it use Decimal, which keeps
            ''' base-10 digits exactly. For example, 1000.00 multiplied by 0.005 gives exactly
            ''' 5.00000, with scale 2 + 3 = 5 carried into the result.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' A Double passed here is first converted to Decimal under Option Strict Off.
                    ' A value above Decimal.MaxValue (about 7.9E28), or a NaN, throws
                    ' OverflowException before the row is touched.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CummFV is stored on its own like every amount column here. No property in this class
            ''' recomputes it from UnitFaceValue or any other field after a write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn),Decimal)
                End Get
                Set
                    ' Decimal keeps trailing zeros. Assigning 5.00 and reading it back prints as
                    ' "5.00", while assigning 5 prints as "5", even though the two values compare
                    ' equal.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseMasterUnits is a Decimal, so fractional amounts such as 0.5 are stored without
            ''' rounding. Nothing here restricts the value to whole or positive numbers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are separate Decimal columns. Each setter writes only its own
            ''' column and performs no conversion between the two.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Assignments made inside a BeginEdit block defer validation to EndEdit. That lets
            ''' several amounts, such as CostSC, CostFC and CummCost, change together and be checked
            ''' once, and a CancelEdit restores all of them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter returns the default version only. To compare against the value the row
            ''' held when loaded, a caller must read the Original version through the DataRow
            ''' indexer directly, because this property takes no version argument.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A deleted row throws on read here, as it does in every getter of this class. Code
            ''' that walks a table after deletions has to check RowState before using any of these
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Negative amounts are accepted: the setter stores -250.00 as readily as 250.00. Any
            ''' sign rule has to be enforced by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' On an attached row that is not being edited, each write commits immediately and
            ''' raises RowChanging and RowChanged. Assigning ten amounts one by one therefore raises
            ''' ten pairs of row events, where a single BeginEdit/EndEdit pair would raise one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranBuyCapital through TranFXGnL are plain Decimal columns read and written the same
            ''' way. This class never checks them against one another, so a set that leaves totals
            ''' inconsistent still succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    ' Decimal covers about plus or minus 7.9E28. A caller summing these values
                    ' gets OverflowException past that bound, whereas the Double yield columns
                    ' would go to Infinity.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarriedDeal is held as a String even though other markers in this row are Short or
            ''' Integer. Under Option Strict Off an Integer 1 assigned here is stored as "1", and
            ''' reading it back returns that text, not a number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each fee sits in its own column, and this row type offers no total. A sum such as
            ''' 12.50 + 3.00 + 0.75 = 16.25 is left to the caller, and Decimal keeps that sum exact.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VAT and VATF are two separate columns. This class neither derives one from the other
            ''' nor checks that they agree.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VATF() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesTax() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLevy() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC follow the same pattern as the cost pair above:
            ''' two independent Decimal columns, each written only by its own setter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeCC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Codes are kept as stored text, so "C01" and "c01" are distinct values here. Whether
            ''' DataTable.Select or a relation treats them as equal depends on the table's
            ''' CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter does not validate the currency text; any string the column itself accepts
            ''' is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCurrency() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn),Short)
                End Get
                Set
                    ' SettFlag takes a Short, so a caller passing an Integer relies on Option
                    ' Strict Off narrowing. A value of 1 converts cleanly, while 40000 exceeds
                    ' Short.MaxValue (32767) and throws OverflowException before the row changes.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Boolean assigned here under Option Strict Off converts to Short by the Visual
            ''' Basic rule: True becomes -1, not 1, and False becomes 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef is stored and returned as given, with no format check in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IDs are kept as text, so "007" and "7" are different values; nothing here pads,
            ''' trims or normalizes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is the .NET DateTime, and nothing in this class strips the time of day. A value
            ''' carrying 10:30 keeps that time, so a caller who means a calendar day must pass the
            ''' .Date part.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseDate, CapProcDate and ProcessDate are independent columns. No ordering
            ''' between them is enforced here, so a ProcessDate earlier than PurchaseDate is stored
            ''' as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn),Date)
                End Get
                Set
                    ' Under Option Strict Off, a String assigned here is parsed with the current
                    ' culture. The same text can therefore yield different days on machines with
                    ' day-first and month-first settings.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CrossTrade and ContraTrade accept any Short, not just 0 and 1. The setter does no
            ''' range check beyond the limits of Short itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are plain Date columns with the same read and write rules as the dates
            ''' above; nothing here relates one to the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SellParcelID is stored separately from ParcelID. This class makes no link or lookup
            ''' between the two.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    ' Under Option Strict Off, a Double assigned here is rounded to Integer using
                    ' banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn),Integer)
                End Get
                Set
                    ' Integer covers -2147483648 to 2147483647. A Long outside that range throws
                    ' OverflowException on assignment, before the indexer runs.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshTrnAccruedValuation is read through the same unguarded CType path as every getter
            ''' except StockName, so a DBNull cell throws InvalidCastException here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
