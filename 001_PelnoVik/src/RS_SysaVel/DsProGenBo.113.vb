Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode lets the debugger step over these accessors under Just My Code.
            ''' GeneratedCode marks the members as typed DataSet generator output, so a new or
            ''' retyped column belongs in the schema this class is produced from.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    ' No Try wraps this read, so a DBNull here escapes as a plain
                    ' InvalidCastException rather than the StrongTypingException that StockName
                    ' raises. The same holds for every other getter in this class except
                    ' StockName.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn),String)
                End Get
                Set
                    ' Writing through the row indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and moves an Unchanged row to Modified. Reading or
                    ' writing a row in the Deleted state throws. To change several fields as one
                    ' edit, wrap the assignments in BeginEdit and EndEdit so the changes are
                    ' committed together.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Every accessor here indexes the row with a DataColumn object taken from
            ''' tableSELDALIX_GenerateEODTransaction rather than with a column name, so no name
            ''' lookup is made on each access. The indexer rejects a column that belongs to a
            ''' different table with ArgumentException, which matters if the table field ever points
            ''' at another table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' An empty qStockCode comes back as an empty string, and VB's = operator
                    ' treats an empty string as equal to Nothing. A test such as qStockCode =
                    ' Nothing therefore cannot tell an empty code from a missing one, though a
                    ' DBNull code never gets that far because the read throws first.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn),String)
                End Get
                Set
                    ' An assigned value is checked at once against whatever constraints the column
                    ' carries, such as AllowDBNull, MaxLength or a unique key. A violation throws
                    ' from this setter rather than later, when the table is used.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        ' A DBNull stored in StockName cannot be cast to String. That failed cast
                        ' raises the InvalidCastException caught below; an empty string is not
                        ' DBNull and is returned unchanged.
                        Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Only this getter turns the failed cast into StrongTypingException, and
                        ' it keeps the original InvalidCastException as the inner exception.
                        ' Callers reading StockName should check for DBNull first or catch this
                        ' type, because the other getters raise different exceptions for the same
                        ' condition.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODTransaction' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Storing a string here replaces any DBNull, after which the getter above
                    ' returns the value instead of throwing.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DataSet supports concurrent reads, but writes through these setters are not
            ''' synchronized here. When other threads read or write the same DataSet, the caller has
            ''' to lock around the writes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    ' During an edit opened with BeginEdit, this read returns the proposed value
                    ' just assigned, not the value the row held before. After CancelEdit it
                    ' returns the earlier value again.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn),String)
                End Get
                Set
                    ' Once this write moves the row to Modified, the previous ContractNote stays
                    ' readable through the row indexer with DataRowVersion.Original until
                    ' AcceptChanges, and RejectChanges puts it back. A row in the Added state has
                    ' no original version, so that read throws VersionNotFoundException there.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    ' The exchange rate and the three yields below are Double, while costs,
                    ' proceeds, fees and taxes are Decimal. As Double, 0.1 + 0.2 gives
                    ' 0.30000000000000004, so multiplying a Decimal amount by this rate brings
                    ' binary rounding into the result. With Option Strict Off that mix compiles
                    ' without an explicit conversion, so the rounding point has to be chosen
                    ' deliberately.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn),Double)
                End Get
                Set
                    ' In VB, a Decimal combined with a Double yields a Double. An expression such
                    ' as CostFC * ExchgRateSF is therefore Double, and under Option Strict Off it
                    ' is narrowed back to Decimal without any warning when assigned to a Decimal
                    ' property such as CostSC.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    ' A Double read can return NaN if one was stored, and NaN compares unequal
                    ' even to itself. An equality test on this yield then fails silently instead
                    ' of throwing.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn),Double)
                End Get
                Set
                    ' Double division by zero gives Infinity, or NaN for 0 / 0, instead of
                    ' throwing. A yield computed from a zero price or a zero period can therefore
                    ' be stored here without any error being raised.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    ' To compare two yields, test their difference against a tolerance, for
                    ' example Math.Abs(SellYTM - TranYTM) < 1E-9. Exact equality fails for values
                    ' that differ only by binary rounding: 0.1 * 3 as Double is
                    ' 0.30000000000000004, which does not equal 0.3.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn),Double)
                End Get
                Set
                    ' With Option Strict Off, assigning a Decimal or a numeric string to this
                    ' Double property compiles, and the conversion happens at run time using the
                    ' current culture. A string that does not parse as a number throws
                    ' InvalidCastException during that conversion, before the row is touched.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    ' ToString on this yield uses the current culture, so 0.5 prints as 0,5 where
                    ' the comma is the decimal separator. Passing CultureInfo.InvariantCulture
                    ' gives a fixed form for files or logs.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Decimal keeps base-ten digits exactly, so 0.1D + 0.2D is exactly 0.3D. Sums
                    ' of the face values, costs, proceeds, fees and taxes read from these Decimal
                    ' properties therefore reconcile to the cent.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' This setter takes a Decimal, so it can never store DBNull, and the same
                    ' holds for every value-typed setter in this class. Putting a null back into
                    ' the column needs the row indexer with DBNull.Value.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    ' Decimal keeps the scale of its operands. 1.50D + 2.25D reads as 3.75, while
                    ' 1.5D * 2.0D gives 3.00. The trailing zeros change ToString output but not
                    ' equality, since 3.00D = 3D is True.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    ' Decimal arithmetic checks for overflow. Summing BaseMasterUnits values
                    ' beyond about plus or minus 7.9E+28 throws OverflowException rather than
                    ' wrapping around.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    ' Math.Round on a Decimal rounds half to even by default: Math.Round(2.345D,
                    ' 2) gives 2.34 and Math.Round(2.355D, 2) gives 2.36. Passing
                    ' MidpointRounding.AwayFromZero makes 2.345 round to 2.35 instead.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    ' Decimal division by zero throws DivideByZeroException, unlike the Double
                    ' yields above. A per-unit figure built from CostFC and a zero unit count
                    ' therefore fails at once instead of producing Infinity.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    ' Decimal is a value type, so the getter hands back a copy. Changing the
                    ' returned number alters nothing stored until it is assigned back through the
                    ' setter.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    ' Each getter reads one column on its own, so no relation among amounts such
                    ' as SCGrossProceed, SCTranNetProceed and SCNetProceed is checked here. Any
                    ' such rule has to be kept by the code that sets them.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    ' A ColumnChanging handler on the table can replace e.ProposedValue or throw.
                    ' The stored SCGrossProceed may then differ from the value assigned on this
                    ' line, or the write may be rejected outright.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    ' Nothing in this accessor checks sign or range, so a negative SCNetInvAmt
                    ' reads back exactly as stored.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    ' Each Tran-prefixed property maps its own column. Writing TranProceed updates
                    ' no other column, such as TranGains or TranIncome.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    ' Every read goes back to the row instead of caching. A write made by other
                    ' code between two reads of TranBuyCapital is seen on the second read.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    ' After AcceptChanges the row is Unchanged. The first setter call on it after
                    ' that is what makes the row appear in the DataSet's GetChanges result.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    ' VB's = on strings follows the Option Compare setting, which defaults to
                    ' Binary and is case sensitive. This file does not set it, so whether a
                    ' lowercase literal matches an uppercase MarriedDeal value depends on the
                    ' project setting.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    ' Each fee getter reads its own column. A total such as BrokerageFee +
                    ' ClearingFee + StampDuty + OtherFee makes four row lookups and throws at the
                    ' first DBNull among them, so no partial sum is returned.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    ' A rate times an amount keeps every decimal place of both factors: 0.075D *
                    ' 1234.56D gives 92.59200. A VAT figure therefore stays unrounded to cents
                    ' unless Math.Round is applied before it is stored.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VATF() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesTax() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLevy() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeCC() As Decimal
                Get
                    ' CustodianFeeCC and CustodianFeeFC are separate Decimal columns, and nothing
                    ' here converts one into the other. Keeping them consistent with a rate is
                    ' left to the code that writes them.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    ' Trailing spaces are returned exactly as stored, so a padded code does not
                    ' equal the same code without padding. Trim the value first where padding can
                    ' occur.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCurrency() As String
                Get
                    ' String.Equals with StringComparison.OrdinalIgnoreCase compares codes
                    ' regardless of case and culture. This sidesteps culture-specific casing rules
                    ' such as the Turkish dotted and dotless i.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    ' Reading as Short throws OverflowException when the stored value lies outside
                    ' -32768 to 32767. If the stored value is a fractional number, VB rounds half
                    ' to even, so 2.5 reads as 2 and 3.5 as 4. A DBNull still raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn),Short)
                End Get
                Set
                    ' The assigned Short is stored through the column, whose own DataType governs
                    ' how it is kept. Reading it back therefore follows the conversion rules of
                    ' the getter above.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' Under Option Strict Off a Short converts to Boolean implicitly. If
                    ' row.ReversalFlag Then is therefore true for any nonzero value, including -1
                    ' and 2.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn),Short)
                End Get
                Set
                    ' Assigning a Boolean here compiles under Option Strict Off. VB converts True
                    ' to -1, not 1, and False to 0, so a test for = 1 misses a flag that was
                    ' written as True.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    ' Strings are immutable, so a caller cannot alter the stored TrialBalanceRef
                    ' through the returned reference. A change needs a new string assigned through
                    ' the setter.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' Nothing in this accessor checks that qMasterID or qEvtDeclareID refers to an
                    ' existing row. Such a check applies only where a DataRelation or
                    ' ForeignKeyConstraint covers the column.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' A missing date raises InvalidCastException; no placeholder date is returned.
                    ' Callers that must tolerate an absent PurchaseDate need to test the column
                    ' for DBNull before reading it.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn),Date)
                End Get
                Set
                    ' Assigning Now keeps the time of day, while Today stores midnight. Two
                    ' PurchaseDate values from the same day compare equal only when their times
                    ' also match, so compare the .Date parts for a day-level test.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    ' Date comparisons use ticks, so CapProcDate < ProcessDate compares the full
                    ' date and time. Date.Compare gives a negative, zero or positive result on the
                    ' same basis.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    ' If the value read has Kind Unspecified, ToUniversalTime treats it as local
                    ' time and shifts it by the machine's offset. The same stored ProcessDate can
                    ' therefore convert differently on different machines.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    ' This Short flag follows the same range and rounding rules as SettFlag.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    ' CrossTrade and ContraTrade are independent columns. Setting one to a nonzero
                    ' value neither clears nor checks the other.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' LCD and NCD, like the other Date properties, throw InvalidCastException on
                    ' DBNull.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    ' Subtracting dates gives a TimeSpan. If NCD is 181 days after LCD and both
                    ' are at midnight, (NCD - LCD).Days is 181. With NCD at noon, TotalDays is
                    ' 181.5 while Days stays 181.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' ParcelID and SellParcelID are separate columns. Setting one never changes
                    ' the other, so any link between a sale and its parcel has to be kept by the
                    ' caller.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    ' Reading as Integer throws OverflowException outside -2147483648 to
                    ' 2147483647. Fractional stored values round half to even, as with the Short
                    ' flags above.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    ' This Integer flag also converts implicitly to Boolean under Option Strict
                    ' Off, so any nonzero value counts as True in an If test. Assigning True
                    ' stores -1.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    ' As an Integer, ShortSellStatus accepts codes beyond 32767. A Short property
                    ' would throw OverflowException on such a value.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    ' Select Case on this string follows the same Option Compare rule as =. Under
                    ' Binary comparison, each Case arm must match the stored case exactly.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    ' Under Option Strict Off, assigning a Decimal here converts it to Integer
                    ' first, rounding half to even. 12.5D is stored as 12 and 13.5D as 14, so any
                    ' fractional part is lost before the row sees the value.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
