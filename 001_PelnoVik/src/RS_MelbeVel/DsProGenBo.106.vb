Option Strict Off
Option Explicit On

Imports GZipEncoder
Imports System

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when only user code is
        ''' debugged. A failed cast in a getter therefore shows up at the calling line rather than
        ''' here; the same holds for every property in this file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' The value is cast with no DBNull check. If the column holds DBNull, CType to
                ' Date throws InvalidCastException, so callers must test the column for null
                ' before reading it.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.KeyInDateColumn),Date)
            End Get
            Set
                ' Writing through the row indexer checks the value against the column's type and
                ' constraints. It also moves an Unchanged row to Modified, even when the value
                ' written equals the one already stored.
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy goes through the row indexer with the column object held by the typed table
        ''' field, so each access skips a lookup by column name and keeps working if the column's
        ''' name changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' A string column gives no fallback for DBNull. CType(DBNull.Value, String) throws
                ' InvalidCastException rather than returning an empty string or Nothing.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.KeyInByColumn),String)
            End Get
            Set
                ' Under Option Strict Off a caller may pass a number here. It arrives already
                ' converted to String, so 12 is stored as the text "12".
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Expr1 is plain text. Neither accessor parses it or checks its format, so any structure
        ''' in the string is left to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr1() As String
            Get
                ' The VB = operator treats Nothing and "" as equal, so Expr1 = "" cannot tell an
                ' empty string from Nothing. Use String.IsNullOrEmpty or Is Nothing when that
                ' difference matters.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.Expr1Column),String)
            End Get
            Set
                ' Between BeginEdit and EndEdit this write goes to the Proposed version, and the
                ' getters return it. It becomes Current only at EndEdit, and CancelEdit drops it.
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.Expr1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CouponNo is an Integer. Arithmetic on it stays checked unless the project removes
        ''' integer overflow checks, so Integer.MaxValue + 1 throws OverflowException instead of
        ''' wrapping to a negative number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponNo() As Integer
            Get
                ' DBNull in this Integer column throws here instead of reading as 0, so a missing
                ' coupon number cannot be mistaken for coupon zero.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.CouponNoColumn),Integer)
            End Get
            Set
                ' Assigning Nothing to this Integer property passes 0. That stores a real coupon
                ' number of zero, not DBNull, so the column does not become empty.
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.CouponNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CouponDate carries a time of day as well as a date. Two values on the same day compare
        ''' unequal unless both are cut to .Date before comparing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponDate() As Date
            Get
                ' The getter returns a Date value, not a reference into the row. Calling AddDays
                ' on the result changes nothing stored until the new value is written back through
                ' the setter.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.CouponDateColumn),Date)
            End Get
            Set
                ' Assigning Nothing here stores Date.MinValue as a real date. It does not clear
                ' the column, so a later read returns that value instead of throwing.
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.CouponDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CouponRate is a Double with about 15 to 17 significant digits. A rate read back may
        ''' differ in its last digits from the decimal text it was written from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponRate() As Double
            Get
                ' CouponRate is a Double while FaceValue is a Decimal. With Option Strict Off,
                ' FaceValue * CouponRate compiles and yields a Double, so an amount derived from
                ' both leaves Decimal arithmetic unless it is converted back explicitly.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.CouponRateColumn),Double)
            End Get
            Set
                ' Under Option Strict Off a Decimal passed here is converted to Double before
                ' storage. A rate of 0.1D is therefore kept as the nearest binary value, not
                ' exactly 0.1.
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.CouponRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FaceValue keeps the Decimal scale it was written with. 100.50D prints as "100.50" and
        ''' still equals 100.5D under =, so a string comparison of two amounts can disagree with a
        ''' numeric one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                ' Decimal is exact in base ten: 0.1D + 0.2D equals 0.3D, whereas 0.1R + 0.2R gives
                ' 0.30000000000000004. Amounts kept here stay exact only while all arithmetic on
                ' them stays in Decimal.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.FaceValueColumn),Decimal)
            End Get
            Set
                ' A Double assigned here is converted to Decimal first. A Double above about
                ' 7.9E28 throws OverflowException, and one below 1E-28, such as 1E-30, becomes 0.
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.FaceValueColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend scope means rows come only from the owning table, through NewRow or while
        ''' loading, via a DataRowBuilder; code outside the assembly cannot construct one directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table. Me.Table is only usable after
            ' this call returns, so the cast below has to follow it.
            MyBase.New(rb)
            ' Caches the typed table once, so every accessor reaches its column object directly.
            ' The cast throws InvalidCastException if the builder belongs to a table of a
            ' different type.
            Me.tablepvLorvoVexPositionMstHstGetBNDHolding = CType(Me.Table,pvLorvoVexPositionMstHstGetBNDHoldingDataTable)
        End Sub
        
        ''' <summary>
        ''' qMasterFlag is an Integer. CBool on it is True for any nonzero value, so 1, -1 and 2 all
        ''' test as True, and only 0 tests as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' A DBNull flag throws here; it never reads as 0, so a caller cannot treat a
                ' missing flag as an unset one.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qMasterFlagColumn),Integer)
            End Get
            Set
                ' Under Option Strict Off a Boolean can be assigned here. True converts to the
                ' Integer -1, not 1, so a later test for qMasterFlag = 1 would fail for it.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate is compared with other Dates by full ticks. Times of day take part in the
        ''' order, so two entries for one day sort by their clock times.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' Date getters have no sentinel for a missing date. A null date throws here rather
                ' than returning Date.MinValue.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HistoryDateColumn),Date)
            End Get
            Set
                ' Subtracting two Dates gives a TimeSpan. HistoryDate minus a value exactly 30
                ' days earlier gives Days = 30, and TotalDays becomes fractional when the two
                ' times of day differ.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID comes back exactly as stored, with no trimming or case folding. "A1 " and "A1"
        ''' are therefore different keys under String.Equals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' This string identifies the holding together with the other string keys below.
                ' Each of them throws on DBNull rather than yielding an empty string.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qMasterIDColumn),String)
            End Get
            Set
                ' Writing here raises the table's ColumnChanging event. A handler sees this value
                ' as ProposedValue and may replace it before it is stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' Under Option Strict Off, comparing qProductType with a number converts the
                ' string to Double. "007" = 7 is True, while "X" = 7 throws InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qProductTypeColumn),String)
            End Get
            Set
                ' Once the row has been deleted, this setter and the getter both throw
                ' DeletedRowInaccessibleException, until RejectChanges restores the row.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are three separate columns. Nothing in
        ''' these accessors keeps them in order, so a purchase date later than maturity is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' Comparisons with <, > and = use the whole Date value. A purchase recorded at
                ' noon sorts after one at 09:00 on the same day.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PurchaseDateColumn),Date)
            End Get
            Set
                ' The setter passes the Date to the row indexer as given. The accessor itself
                ' converts nothing between local time and UTC.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No amount column is tied to MarketValueDate in this row. Updating a market value leaves
        ''' this date as it was unless the caller writes it too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' Date.ToString output for this value follows the current culture. Keep and
                ' compare it as a Date, or format it with an invariant format, rather than relying
                ' on display text.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MarketValueDateColumn),Date)
            End Get
            Set
                ' Under Option Strict Off a String passed here is parsed into a Date using the
                ' current culture before storage. The same text can therefore give different dates
                ' on machines with different regional settings.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AddMonths on MaturityDate clamps to the last day of the target month. The 31st minus one
        ''' month lands on the 30th or earlier rather than spilling into the following month.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' MaturityDate minus PurchaseDate gives a TimeSpan whose Days truncates toward
                ' zero. A gap of one day and 23 hours gives Days = 1 and TotalDays of about 1.96.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDateColumn),Date)
            End Get
            Set
                ' While the row is Modified, RejectChanges puts back the Original value of this
                ' column, undoing writes made since the last AcceptChanges.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode, qStockCode and ParcelID are separate string columns. The row holds no
        ''' combined value of them, so a caller needing one key must build it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The VB & operator treats Nothing as an empty string, so joining codes with &
                ' never throws on Nothing. It can still give equal keys from different parts: "AB"
                ' & "C" and "A" & "BC" both give "ABC", so a separator is needed.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qFundCodeColumn),String)
            End Get
            Set
                ' Writing to a row that was never added to a table stores the value, but the row
                ' stays Detached. It tracks no Modified state until it is added.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode is read and written with no lookup against any other table in this class, so
        ''' an unknown code is stored without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Under Option Strict Off, qStockCode & 1 appends "1" to the text. qStockCode + 1
                ' tries numeric addition instead, and throws InvalidCastException when the text is
                ' not a number.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is typed String, so an identifier such as "00042" keeps its leading zeros.
        ''' Converting it to a number would turn it into 42 and lose them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Multiplying UnitFaceValue by an Integer or Decimal stays in exact Decimal arithmetic.
        ''' Multiplying by a Double turns the product into a Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' Decimal tops out at 79228162514264337593543950335. A sum of these amounts past
                ' that throws OverflowException rather than wrapping or becoming infinite.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.UnitFaceValueColumn),Decimal)
            End Get
            Set
                ' A Double assigned here passes through the Double-to-Decimal conversion. Values
                ' finer than 28 decimal places are lost, so 1E-30 is stored as 0.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Math.Round on a Decimal such as CostSC defaults to rounding half to even.
        ''' Math.Round(2.345D, 2) gives 2.34, while Math.Round(2.355D, 2) gives 2.36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC are separate columns. Setting one leaves the other unchanged,
                ' so a caller that changes cost must write both to keep them consistent.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CostSCColumn),Decimal)
            End Get
            Set
                ' The setter replaces the whole value. An increment such as row.CostSC =
                ' row.CostSC + 10D is a separate read and write, and two threads doing it together
                ' on one row can lose an update.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These accessors compute nothing between CostFC and CostSC. Reading one never consults
        ''' the other or ExchgRate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                ' DevCostFC is likewise stored on its own. It is not derived from CostFC when
                ' either one changes.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DevCostFCColumn),Decimal)
            End Get
            Set
                ' Decimal subtraction such as CostFC - DevCostFC is exact. A zero difference
                ' therefore reliably means equal amounts, which is not true of the Double columns
                ' in this row.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is free text. No list of allowed values is checked here, so any string, in any
        ''' casing, is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' A Select Case on Status compares case-sensitively unless Option Compare Text is
                ' in effect. Under binary comparison, "a" and "A" take different branches.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, comparing BookValue with a Double column converts the Decimal
        ''' to Double. The comparison then runs in binary floating point and loses Decimal
        ''' exactness.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' BookValue and BookValue1Int are stored separately. Writing one does not adjust
                ' the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue1Int is typed Decimal, so a value such as 12.5D is kept with its fraction
        ''' rather than cut to a whole number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC minus CostSC stays in Decimal and is exact. For example, 1050.25D -
        ''' 1000.10D gives 50.15D with no binary rounding error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal subtraction keeps the larger scale of its two operands. 10.5D - 10.25D gives
        ''' 0.25, and 10.50D - 10.00D gives 0.50, which matters when results are shown as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC, MarketValueFC and LastMarketValue are three distinct columns. Writing
        ''' one never refreshes the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value held before edits made since the last AcceptChanges can be read through the
        ''' row indexer with DataRowVersion.Original. This getter returns the current value instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If ExchgRate is 0, Double division by it does not throw DivideByZeroException. 5.0 / 0.0
        ''' gives Infinity and 0.0 / 0.0 gives NaN, and both then flow into later arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is a Double. With Option Strict Off, CostFC * ExchgRate is a Double,
                ' and assigning it to a Decimal property converts it with at most 15 significant
                ' digits. For example, 0.30000000000000004 is stored as 0.3. A NaN or infinite
                ' result throws OverflowException on that conversion.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExchgRateColumn),Double)
            End Get
            Set
                ' Under Option Strict Off a Decimal passed here is converted to Double. A rate
                ' with more than about 15 significant digits loses its trailing ones.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this accessor limits the sign. Negative Decimals are stored as given, and
        ''' Math.Abs(-12.5D) gives 12.5D where only the size is wanted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' The amount and its DRGainsStock and CRGainsStock accounts are set independently.
                ' Writing the amount fills neither account, and an empty account string is stored
                ' as given.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' Each DR/CR pair holds the debit and credit account for the amount above it.
                ' These are plain strings, with no check here that the two differ or that either
                ' one is set.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String.Equals(DRGainsStock, CRGainsStock) is ordinal and case-sensitive, so "a1" and
        ''' "A1" count as different accounts there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' The exchange gain has its own DR/CR account pair, separate from the stock gain.
                ' Posting both gains needs both pairs read.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg and CRGainsExchg keep trailing spaces exactly as written. Trim before
        ''' comparing if values may arrive padded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a Decimal of its own. This row does not sum it from UnrealisedGainsStock and
        ''' UnrealisedGainsExchg, so any agreement between them must be checked by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' CheckValReturn, Ratio, PriceCurr and the two YTM columns are Doubles. Compare
                ' them with a tolerance, since values such as 0.1 have no exact binary form.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CheckValReturnColumn),Double)
            End Get
            Set
                ' A NaN stored here is not equal to itself, so CheckValReturn = CheckValReturn is
                ' False for NaN. Double.IsNaN is the reliable test.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A tolerance test such as Math.Abs(Ratio - 1.0) &lt; 1E-9 holds where Ratio = 1.0 can
        ''' fail after arithmetic. For example, 0.1 * 3 gives 0.30000000000000004, not 0.3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Formatting PriceCurr with ToString("F2") rounds only the text shown. The stored Double
        ''' keeps all its digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM and ValueYTM are separate Double columns. This row derives neither one from
        ''' prices or dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ValueYTMColumn),Double)
            End Get
            Set
                ' Two YTM values that look equal can differ slightly. For example, 0.1 + 0.2 - 0.3
                ' gives about 5.55E-17, not 0, so subtracting them rarely yields an exact zero.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' AccruedInterest, AmortAccreation and Diminution each carry their own DR/CR pair
                ' below them. None of the three amounts is derived from the others or from
                ' BookValue in this row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' AmortAccreation is stored exactly as written. Adding it to BookValue would be
                ' exact Decimal arithmetic, but no accessor here performs that addition.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is a Decimal like the other amounts. Decimal.Zero and 0.00D are equal under =
        ''' even though they print differently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is a String, so account numbers with leading zeros or separators are kept
        ''' exactly as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' qIntSector is a Short, range -32768 to 32767. With Option Strict Off, assigning
                ' an Integer such as 40000 compiles, but it throws OverflowException at the
                ' assignment.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qIntSectorColumn),Short)
            End Get
            Set
                ' qIntSector + 1S at 32767 throws OverflowException, because Short plus Short
                ' stays Short in VB. qIntSector + 1 is computed as Integer and gives 32768 without
                ' error.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' qRank is a Double, so whole-number ranks such as 3 arrive as 3.0. Converting one
                ' to Integer with CInt rounds half to even, so 2.5 becomes 2.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qRankColumn),Double)
            End Get
            Set
                ' A Double rank written here keeps any fraction, so 2.5 is stored as 2.5. Rounding
                ' happens only where a caller converts it.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is a plain string column. No set of allowed values is checked in its accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VB / on Integers yields a Double: with CloseCycle = 7, CloseCycle / 2 gives 3.5.
        ''' CloseCycle \ 2 truncates and gives 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' Integer.MaxValue is 2147483647. A CloseCycle count incremented past it throws
                ' OverflowException while integer overflow checks are on.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCD is a Date like the other date columns. LCD.AddDays(1) on Date.MaxValue throws
        ''' ArgumentOutOfRangeException instead of wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDColumn),Date)
            End Get
            Set
                ' Writing LCD on a Detached row stores the value, but the row shows no Modified
                ' state. Once the row is added to its table, it reports Added.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
