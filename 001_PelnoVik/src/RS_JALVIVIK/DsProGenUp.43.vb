' Gives strongly typed read and write access to the fields of one row, layered over the untyped
' DataRow indexer. Every property reaches its slot through the same field,
' Me.tablesp_RptUPricingTrnSelectByDate, whose column objects pick what to read or write, so that
' field must be set before any property is used. A getter fetches the boxed value from the row and
' converts it with CType to the declared type. A setter boxes the incoming value and hands it to
' the row, which checks it against the column. Only FundPrefixMap turns a failed conversion into a
' StrongTypingException; the other getters let InvalidCastException reach the caller.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class sp_RptUPricingTrnSelectByDateRow
            Inherits DataRow
            
            ''' <summary>
            ''' The two attributes on each accessor mark it as tool-generated and tell the debugger
            ''' to treat it as non-user code. Under Just My Code, stepping passes over these bodies
            ''' and breakpoints placed inside them are not hit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    ' Indexing the row by the DataColumn object rather than by its name skips a
                    ' name lookup. CType then unboxes the stored value. A DBNull slot cannot
                    ' convert to Decimal and raises InvalidCastException, so a caller that may
                    ' meet nulls can test the slot first with the inherited DataRow.IsNull.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    ' The row indexer checks the boxed Decimal against the column before storing
                    ' it and raises the table's ColumnChanging and ColumnChanged events; a
                    ' ColumnChanging handler that throws stops the write. Outside BeginEdit the
                    ' new value lands in the current version at once, so setting 12.50 and reading
                    ' it back gives 12.50 exactly.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.BrokerageFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxAllowExp() As Decimal
                Get
                    ' Decimal keeps the scale it was stored with. A value stored as 1.50 comes
                    ' back as 1.50, not 1.5, which shows up when the result is turned into text
                    ' with ToString.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxAllowExpColumn),Decimal)
                End Get
                Set
                    ' The parameter is already Decimal, so no narrowing happens inside the setter.
                    ' Under Option Strict Off, a Double or Integer argument is converted at the
                    ' call site instead, so 0.1R arrives here as 0.1D.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxAllowExpColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxGrossIncomeChrg() As Decimal
                Get
                    ' The indexer reads the row's default version. For a row that has been
                    ' deleted, it throws DeletedRowInaccessibleException rather than returning the
                    ' last value, and the CType conversion is never reached.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxGrossIncomeChrgColumn),Decimal)
                End Get
                Set
                    ' A write to a row whose RowState is Unchanged moves it to Modified, which
                    ' makes it visible to the table's GetChanges; a row still in the Added state
                    ' stays Added.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxGrossIncomeChrgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxAggregrateGrossInc() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxAggregrateGrossIncColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxAggregrateGrossIncColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxInc() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxIncColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxIncColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxIncToday() As Decimal
                Get
                    ' This getter reads only its own slot. Choosing between this value and
                    ' OvrTaxIncToday is left to whatever code reads both.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxIncTodayColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxIncTodayColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxDefToday() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxDefTodayColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxDefTodayColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXDivDebtors() As Decimal
                Get
                    ' Reading never alters RowState or raises table events; only the setters do.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FXDivDebtorsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.FXDivDebtorsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXDebtors() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FXDebtorsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.FXDebtorsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXCreditors() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FXCreditorsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.FXCreditorsColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxRate() As Decimal
                Get
                    ' No scaling is applied. Whatever number the row holds, for example 0.06 or 6,
                    ' is returned as it is, so the unit is fixed by whatever filled the row.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxRateColumn),Decimal)
                End Get
                Set
                    ' If the column is marked ReadOnly, or is computed from an Expression, the row
                    ' rejects this write with ReadOnlyException. Otherwise any value within
                    ' Decimal's range is accepted.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeeRate() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MngFeeRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.MngFeeRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeRate() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TrusteeFeeRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TrusteeFeeRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AuditorFeeAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.AuditorFeeAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.AuditorFeeAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeRate() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFeeRate() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BrokerageFeeRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.BrokerageFeeRateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFeeAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OtherFeeAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OtherFeeAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MinTrusteeFeeAmt() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.MinTrusteeFeeAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.MinTrusteeFeeAmtColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BenchmarkIndex() As String
                Get
                    ' For a String property, CType calls the Visual Basic string conversion, which
                    ' cannot turn DBNull into text and throws InvalidCastException.
                    ' DataRow.Field(Of String) would yield Nothing for the same slot.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BenchmarkIndexColumn),String)
                End Get
                Set
                    ' When the column has a MaxLength, a longer string is refused with an
                    ' ArgumentException rather than cut down. With MaxLength 10, for example, a
                    ' 12-character value is not stored and the old value remains.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.BenchmarkIndexColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuySellDiff() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BuySellDiffColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.BuySellDiffColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FeeCalcMethod() As String
                Get
                    ' The text comes back exactly as stored, leading and trailing spaces included,
                    ' so "A " does not compare equal to "A" unless the caller trims it first.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FeeCalcMethodColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.FeeCalcMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxCalcMethod() As String
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxCalcMethodColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.TaxCalcMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateMethod() As String
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.RebateMethodColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.RebateMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitCreationMethod() As String
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitCreationMethodColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitCreationMethodColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitCreationSettLag() As Integer
                Get
                    ' CType to Integer goes through the Visual Basic conversion rather than a
                    ' plain unbox. A fractional value would be rounded half to even, so 2.5 gives
                    ' 2 and 3.5 gives 4, and anything outside the Int32 range throws
                    ' OverflowException.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitCreationSettLagColumn),Integer)
                End Get
                Set
                    ' When the column's DataType differs from Int32, the row converts the boxed
                    ' value to that type. A value the column type cannot hold is refused with an
                    ' ArgumentException that names the column and the expected type.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitCreationSettLagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseFlag() As String
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CloseFlagColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.CloseFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PubPriceRnding() As Integer
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PubPriceRndingColumn),Integer)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.PubPriceRndingColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrMngFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrMngFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrMngFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrMngRebate() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrMngRebateColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrMngRebateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTrusteeFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrTrusteeFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrTrusteeFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrCustodianFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrCustodianFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrCustodianFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTaxIncToday() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrTaxIncTodayColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrTaxIncTodayColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTaxDefToday() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrTaxDefTodayColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrTaxDefTodayColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DistriStatus() As String
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DistriStatusColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.DistriStatusColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A stored DateTime is unboxed unchanged, its Kind included. If the slot held
                    ' a string instead, the Visual Basic date conversion would parse it with the
                    ' current culture, so "03/04" could mean either March or April.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.KeyInDateColumn),Date)
                End Get
                Set
                    ' Date is a value type, so this setter can never be handed DBNull. Assigning
                    ' Nothing to the property gives #1/1/0001# before the setter runs, and that is
                    ' stored as a real date.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.KeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundPrefixMap() As String
                Get
                    ' Only this getter wraps the read. The InvalidCastException that CType raises
                    ' for a DBNull slot is reported again as a StrongTypingException that names
                    ' the column and the table, with the original error kept as InnerException.
                    Try 
                        Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FundPrefixMapColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundPrefixMap' in table 'sp_RptUPricingTrnSelectByDate' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' The setter has no matching guard: any String argument goes straight to the
                    ' row indexer, which applies the column's own checks.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.FundPrefixMapColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignFlag() As Short
                Get
                    ' CType to Short uses the Visual Basic conversion. A stored Int16 unboxes
                    ' directly, while a wider value such as 40000 throws OverflowException because
                    ' Short ends at 32767.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ForeignFlagColumn),Short)
                End Get
                Set
                    ' Under Option Strict Off, an Integer argument such as 1 needs no cast. A
                    ' value above 32767 fails with OverflowException at the call site, before the
                    ' row is touched.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.ForeignFlagColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GrossPerfFeePrice() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GrossPerfFeePriceColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.GrossPerfFeePriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HWM() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.HWMColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.HWMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckVal() As Integer
                Get
                    ' Nothing is cached. Each read goes back to the row, so a change made through
                    ' the untyped indexer or through another accessor is seen at once.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckValColumn),Integer)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.CheckValColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GAVx() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GAVxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.GAVxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAVx() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAVAdj() As Decimal
                Get
                    ' Arithmetic on the returned Decimal is exact for base-ten figures. Adding 0.1
                    ' and 0.2 read from two such columns gives 0.3, where Double would give
                    ' 0.30000000000000004.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVAdjColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.NAVAdjColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges1BF() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges1BFColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges1BFColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges2BF() As Decimal
                Get
                    ' Each Get and Set touches exactly one column. No accessor here reads one
                    ' column to work out another, so any combined or derived figure has to be
                    ' computed by the code that uses these rows.
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges2BFColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges2BFColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LicensesFeesBF() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.LicensesFeesBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.LicensesFeesBFColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeeBF() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PerfFeeBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.PerfFeeBFColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevChargeBF() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTRevChargeBFColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTRevChargeBFColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OneDayMngRebate() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OneDayMngRebateColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OneDayMngRebateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Distribution() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.DistributionColumn),Decimal)
                End Get
                Set
                    ' Writes go through the shared table, and DataTable supports concurrent reads
                    ' only. Threads that set columns on rows of the same table must be
                    ' synchronized by the caller.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.DistributionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OneDayCustodianFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OneDayCustodianFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OneDayCustodianFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OneDayBrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OneDayBrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OneDayBrokerageFeeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges1() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges1Column),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges1Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges2() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges2Column),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges2Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LicensesFees() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.LicensesFeesColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.LicensesFeesColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFee() As Decimal
                Get
                    Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PerfFeeColumn),Decimal)
                End Get
                Set
                    ' Assigning Nothing to this Decimal property stores 0 rather than DBNull,
                    ' because Visual Basic turns Nothing into the type's default value before the
                    ' setter runs.
                    Me(Me.tablesp_RptUPricingTrnSelectByDate.PerfFeeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
